' Defines the two wrapped SOAP message contracts for one DealerReturnReceiveOpenSelected operation
' under the wsMain namespace. The request carries a sale order ID and a dealer code as ordered
' body members. The response carries a single DataSet result. Each class offers an empty
' constructor and one that fills every field.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel


''' <summary>
''' IsWrapped nests the body members inside one element named by WrapperName rather than sending
''' them as sibling elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnReceiveOpenSelected", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DealerReturnReceiveOpenSelectedRequest
    
    ''' <summary>
    ''' Order values fix element sequence, so SaleOrderID is written before strDealerCode.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SaleOrderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Leaves SaleOrderID at 0 and strDealerCode at Nothing until they are assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.SaleOrderID = SaleOrderID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnReceiveOpenSelectedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DealerReturnReceiveOpenSelectedResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DealerReturnReceiveOpenSelectedResult As DataSet
    
    ''' <summary>
    ''' Leaves the result Nothing until it is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DealerReturnReceiveOpenSelectedResult As DataSet)
        MyBase.New
        Me.DealerReturnReceiveOpenSelectedResult = DealerReturnReceiveOpenSelectedResult
    End Sub
End Class
