' Defines the request and response message contracts a client uses to call a family of sale order
' search operations on a SOAP service, with Option Strict and Option Explicit forcing typed,
' declared members throughout. Each request class is a wrapped message whose wrapper element
' carries the operation name, and its public fields become child elements in the sequence set by
' their Order values. Each response class holds one result field: most carry a Byte array sent as
' base64 text, and one carries a DataSet. Every class pairs an empty constructor with a
' field-by-field constructor, and neither checks the values it receives.
Option Strict On
Option Explicit On


Namespace ws
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SaleOrderSearchForManagerByteRequest
        
        ''' <summary>
        ''' The request fields are written inside the SaleOrderSearchForManagerByte wrapper in Order
        ''' 0 to 4. No Name is given on the attribute, so each element takes the field's own name.
        ''' Renaming a field or changing its Order or Namespace alters the message and still
        ''' compiles, so keep all three in step with the service contract.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iSiteID As Integer
        
        ''' <summary>
        ''' The value is sent as given, with no range check; 0 is what an object built through the
        ''' empty constructor sends if the field is never set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iOrderStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ChannelID As Integer
        
        ''' <summary>
        ''' The manager-search contracts spell this EmployeeID, while the general search contracts
        ''' use iEmployeeID. The element names therefore differ between the two families even though
        ''' the values look alike.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public EmployeeID As Integer
        
        ''' <summary>
        ''' This is the only reference-typed field in the request, so it is the only one that can
        ''' hold Nothing; every Integer field defaults to 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public DealerCode As String
        
        ''' <summary>
        ''' Leaves every Integer at 0 and DealerCode at Nothing, so callers using this form must
        ''' assign each field before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order sequence of the fields. For example, New(5, 2, 1, 40, "D7")
        ''' gives iSiteID 5, iOrderStatusID 2, ChannelID 1, EmployeeID 40 and DealerCode "D7". Four
        ''' Integer parameters sit side by side, so swapping two of them compiles under Option
        ''' Strict and silently sends the wrong filter.
        ''' </summary>
        Public Sub New(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String)
            MyBase.New
            ' The Me. prefix is required because each parameter shadows the field of the same
            ' name. Without it, the line would assign the parameter to itself and leave the field
            ' at its default.
            Me.iSiteID = iSiteID
            Me.iOrderStatusID = iOrderStatusID
            Me.ChannelID = ChannelID
            Me.EmployeeID = EmployeeID
            Me.DealerCode = DealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SaleOrderSearchForManagerByteResponse
        
        ''' <summary>
        ''' The whole search result travels as one byte array. With base64Binary the array is
        ''' written as base64 text in the XML body and turned back into bytes on receipt. The code
        ''' gives no layout for those bytes, so whoever reads them must know how the service packed
        ''' them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderSearchForManagerByteResult() As Byte
        
        ''' <summary>
        ''' Leaves the result field at Nothing, so readers of an instance built this way must test
        ''' for Nothing before using the array.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleOrderSearchForManagerByteResult() As Byte)
            MyBase.New
            ' Arrays are reference types, so this stores the caller's array itself rather than a
            ' copy, and later changes to that array show through this field.
            Me.SaleOrderSearchForManagerByteResult = SaleOrderSearchForManagerByteResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerByteWithType", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SaleOrderSearchForManagerByteWithTypeRequest
        
        ''' <summary>
        ''' Fields 0 to 3 match the plain manager search. iSaleOrderTypeID takes Order 4, which
        ''' pushes DealerCode to Order 5. Code that fills this message by position with the older
        ''' layout in mind would misplace DealerCode.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iOrderStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public iSaleOrderTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public DealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Example: New(5, 2, 1, 40, 3, "D7") sets iSaleOrderTypeID to 3 and DealerCode to "D7",
        ''' with the first four values placed as in the plain request. Five Integers come first, so
        ''' an argument slipped one place still compiles.
        ''' </summary>
        Public Sub New(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String)
            MyBase.New
            Me.iSiteID = iSiteID
            Me.iOrderStatusID = iOrderStatusID
            Me.ChannelID = ChannelID
            Me.EmployeeID = EmployeeID
            ' Assigned before DealerCode to mirror the Order values. Assignment order has no
            ' effect on the message, which is sequenced only by the Order attributes.
            Me.iSaleOrderTypeID = iSaleOrderTypeID
            Me.DealerCode = DealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerByteWithTypeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SaleOrderSearchForManagerByteWithTypeResponse
        
        ''' <summary>
        ''' The result is again a base64-encoded byte array, kept in its own class because the
        ''' wrapper name and element name must match this operation's response exactly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderSearchForManagerByteWithTypeResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the given array; passing Nothing leaves the result empty rather
        ''' than raising an error.
        ''' </summary>
        Public Sub New(ByVal SaleOrderSearchForManagerByteWithTypeResult() As Byte)
            MyBase.New
            Me.SaleOrderSearchForManagerByteWithTypeResult = SaleOrderSearchForManagerByteWithTypeResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SaleOrderSearchForManagerImprovedByteRequest
        
        ''' <summary>
        ''' Extends the typed manager search with iWithSaleOrderValue at Order 6 and sProductCode at
        ''' Order 7, keeping Orders 0 to 5 identical to the previous request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iOrderStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public iSaleOrderTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public DealerCode As String
        
        ''' <summary>
        ''' Declared as Integer rather than Boolean, so any Integer is sent and the service decides
        ''' what the number means.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public iWithSaleOrderValue As Integer
        
        ''' <summary>
        ''' The second String after DealerCode, so the two text filters are separated only by the
        ''' Integer at Order 6.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public sProductCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eight parameters in Order sequence. For example, New(5, 2, 1, 40, 3, "D7", 1, "P100")
        ''' sets iWithSaleOrderValue to 1 and sProductCode to "P100". Swapping DealerCode and
        ''' sProductCode is invisible to the compiler because both are Strings.
        ''' </summary>
        Public Sub New(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String)
            MyBase.New
            Me.iSiteID = iSiteID
            Me.iOrderStatusID = iOrderStatusID
            Me.ChannelID = ChannelID
            Me.EmployeeID = EmployeeID
            Me.iSaleOrderTypeID = iSaleOrderTypeID
            Me.DealerCode = DealerCode
            Me.iWithSaleOrderValue = iWithSaleOrderValue
            Me.sProductCode = sProductCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SaleOrderSearchForManagerImprovedByteResponse
        
        ''' <summary>
        ''' Byte-array result for the improved manager search, encoded as base64 in the message
        ''' body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderSearchForManagerImprovedByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleOrderSearchForManagerImprovedByteResult() As Byte)
            MyBase.New
            ' Stores the array reference without copying or checking it.
            Me.SaleOrderSearchForManagerImprovedByteResult = SaleOrderSearchForManagerImprovedByteResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedWithAddPara", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SaleOrderSearchForManagerImprovedWithAddPara
        
        ''' <summary>
        ''' This is the request side even though the name lacks a Request suffix. Its wrapper is the
        ''' bare operation name, and the class ending in 1 below carries the matching Response
        ''' wrapper. On top of the improved search it adds sSaleOrderRef at Order 8, sCustomerDealer
        ''' at Order 9 and iDealerCategoryID at Order 10.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iOrderStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public iSaleOrderTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public DealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public iWithSaleOrderValue As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public sProductCode As String
        
        ''' <summary>
        ''' The manager search carries the sale order reference at Order 8. The general search
        ''' contracts put it first, at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public sSaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public sCustomerDealer As String
        
        ''' <summary>
        ''' Last element of this message. Any new field appended to the contract needs an Order
        ''' above 10 to keep the existing sequence intact.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public iDealerCategoryID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eleven parameters in Order sequence. For example, New(5, 2, 1, 40, 3, "D7", 1, "P100",
        ''' "SO9", "C2", 4) sets sSaleOrderRef "SO9", sCustomerDealer "C2" and iDealerCategoryID 4.
        ''' Three Strings run in a row from sProductCode to sCustomerDealer, so an argument in the
        ''' wrong slot among them compiles without warning.
        ''' </summary>
        Public Sub New(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String, ByVal iDealerCategoryID As Integer)
            MyBase.New
            Me.iSiteID = iSiteID
            Me.iOrderStatusID = iOrderStatusID
            Me.ChannelID = ChannelID
            Me.EmployeeID = EmployeeID
            Me.iSaleOrderTypeID = iSaleOrderTypeID
            Me.DealerCode = DealerCode
            Me.iWithSaleOrderValue = iWithSaleOrderValue
            Me.sProductCode = sProductCode
            Me.sSaleOrderRef = sSaleOrderRef
            Me.sCustomerDealer = sCustomerDealer
            Me.iDealerCategoryID = iDealerCategoryID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedWithAddParaResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SaleOrderSearchForManagerImprovedWithAddPara1
        
        ''' <summary>
        ''' Unlike every other response here, the result is a DataSet. It travels as XML and is not
        ''' a base64 byte array, so callers read its tables directly with nothing to decode. The
        ''' class name ends in 1 only to keep it apart from the request class, while its wrapper
        ''' name carries the Response suffix.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SaleOrderSearchForManagerImprovedWithAddParaResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleOrderSearchForManagerImprovedWithAddParaResult As System.Data.DataSet)
            MyBase.New
            ' Keeps the reference to the given DataSet; later changes made by the caller to its
            ' tables show through this field.
            Me.SaleOrderSearchForManagerImprovedWithAddParaResult = SaleOrderSearchForManagerImprovedWithAddParaResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedByteAddPara", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SaleOrderSearchForManagerImprovedByteAddPara
        
        ''' <summary>
        ''' Request for the byte-returning variant. It carries the same first ten fields as the
        ''' DataSet-returning request, Order 0 to 9, but has no iDealerCategoryID. The service
        ''' therefore receives no dealer category filter from this message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iOrderStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public iSaleOrderTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public DealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public iWithSaleOrderValue As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public sProductCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public sSaleOrderRef As String
        
        ''' <summary>
        ''' Final element of this message at Order 9; the AddPara2 request below keeps this position
        ''' and appends one more field after it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public sCustomerDealer As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Ten parameters in Order sequence. For example, New(5, 2, 1, 40, 3, "D7", 1, "P100",
        ''' "SO9", "C2") sends everything the previous request would except the dealer category.
        ''' </summary>
        Public Sub New(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String)
            MyBase.New
            Me.iSiteID = iSiteID
            Me.iOrderStatusID = iOrderStatusID
            Me.ChannelID = ChannelID
            Me.EmployeeID = EmployeeID
            Me.iSaleOrderTypeID = iSaleOrderTypeID
            Me.DealerCode = DealerCode
            Me.iWithSaleOrderValue = iWithSaleOrderValue
            Me.sProductCode = sProductCode
            Me.sSaleOrderRef = sSaleOrderRef
            Me.sCustomerDealer = sCustomerDealer
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedByteAddParaResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SaleOrderSearchForManagerImprovedByteAddPara1
        
        ''' <summary>
        ''' Response for the request above. Its class name ends in 1 while its wrapper name ends in
        ''' Response, so look up pairs by wrapper name rather than by class name. The result is
        ''' base64-encoded bytes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderSearchForManagerImprovedByteAddParaResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleOrderSearchForManagerImprovedByteAddParaResult() As Byte)
            MyBase.New
            ' Stores the array reference as passed.
            Me.SaleOrderSearchForManagerImprovedByteAddParaResult = SaleOrderSearchForManagerImprovedByteAddParaResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedByteAddPara2", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SaleOrderSearchForManagerImprovedByteAddPara2
        
        ''' <summary>
        ''' Same eleven fields in the same Order as the DataSet-returning request, with
        ''' iDealerCategoryID restored at Order 10. The result comes back as bytes instead of a
        ''' DataSet, and only the wrapper name tells the two operations apart.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iOrderStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public iSaleOrderTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public DealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public iWithSaleOrderValue As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public sProductCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public sSaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public sCustomerDealer As String
        
        ''' <summary>
        ''' Present here but absent from the previous byte request, which is the only field
        ''' difference between the two.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public iDealerCategoryID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eleven parameters in Order sequence, mirroring the DataSet variant. The same argument
        ''' list therefore builds either message, and only the class chosen decides which operation
        ''' is called.
        ''' </summary>
        Public Sub New(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealer As String, ByVal iDealerCategoryID As Integer)
            MyBase.New
            Me.iSiteID = iSiteID
            Me.iOrderStatusID = iOrderStatusID
            Me.ChannelID = ChannelID
            Me.EmployeeID = EmployeeID
            Me.iSaleOrderTypeID = iSaleOrderTypeID
            Me.DealerCode = DealerCode
            Me.iWithSaleOrderValue = iWithSaleOrderValue
            Me.sProductCode = sProductCode
            Me.sSaleOrderRef = sSaleOrderRef
            Me.sCustomerDealer = sCustomerDealer
            Me.iDealerCategoryID = iDealerCategoryID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedByteAddPara2Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SaleOrderSearchForManagerImprovedByteAddPara21
        
        ''' <summary>
        ''' Response paired with the AddPara2 request through its wrapper name. The class name gains
        ''' a trailing 1 after the 2, which keeps it distinct from the request class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderSearchForManagerImprovedByteAddPara2Result() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleOrderSearchForManagerImprovedByteAddPara2Result() As Byte)
            MyBase.New
            ' Keeps the caller's array reference without copying it.
            Me.SaleOrderSearchForManagerImprovedByteAddPara2Result = SaleOrderSearchForManagerImprovedByteAddPara2Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SaleOrderSearchByteRequest
        
        ''' <summary>
        ''' General order search with a different layout from the manager searches. The sale order
        ''' and invoice references come first, followed by site, status, a date range, text filters
        ''' and the employee. Orders run from 0 to 11 with strDealerCode last.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public sSaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sInvoiceRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iOrderStatusID As Integer
        
        ''' <summary>
        ''' Date is a value type, so this field cannot be Nothing. When left unset through the empty
        ''' constructor it holds Date.MinValue and is still sent as a value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public dtStartDate As Date
        
        ''' <summary>
        ''' Nothing ties dtEndDate to dtStartDate, so an end earlier than the start is sent
        ''' unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public dtEndDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public sProductCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public sPostCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public sCustomerName As String
        
        ''' <summary>
        ''' Named iEmployeeID here, unlike EmployeeID in the manager contracts, so the element name
        ''' in this message differs accordingly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public iEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public Mobile As String
        
        ''' <summary>
        ''' Named strDealerCode here rather than DealerCode, which changes the element name. Copying
        ''' a value between the two families of contracts needs an explicit mapping.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Twelve parameters in Order sequence. For example, New("SO9", "", 5, 2, startDate,
        ''' endDate, "P100", "AB1", "Smith", 40, "0700", "D7") sets sInvoiceRef to an empty string
        ''' and strDealerCode to "D7". sProductCode, sPostCode and sCustomerName are adjacent
        ''' Strings, so swapping them compiles silently.
        ''' </summary>
        Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal strDealerCode As String)
            MyBase.New
            Me.sSaleOrderRef = sSaleOrderRef
            Me.sInvoiceRef = sInvoiceRef
            Me.iSiteID = iSiteID
            Me.iOrderStatusID = iOrderStatusID
            ' Both Date fields are copied by value, so later changes to the caller's variables do
            ' not affect this message.
            Me.dtStartDate = dtStartDate
            Me.dtEndDate = dtEndDate
            Me.sProductCode = sProductCode
            Me.sPostCode = sPostCode
            Me.sCustomerName = sCustomerName
            Me.iEmployeeID = iEmployeeID
            Me.Mobile = Mobile
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SaleOrderSearchByteResponse
        
        ''' <summary>
        ''' Byte-array result of the general search, encoded as base64 in the message body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderSearchByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleOrderSearchByteResult() As Byte)
            MyBase.New
            ' Stores the array reference as passed.
            Me.SaleOrderSearchByteResult = SaleOrderSearchByteResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchByteRetail", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SaleOrderSearchByteRetailRequest
        
        ''' <summary>
        ''' Retail variant of the general search. Orders 0 to 10 match SaleOrderSearchByteRequest,
        ''' iChannelID is inserted at Order 11, and strDealerCode moves to Order 12. Code shared
        ''' between the two requests must not assume strDealerCode sits at the same position in
        ''' both.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public sSaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sInvoiceRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iOrderStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public dtStartDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public dtEndDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public sProductCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public sPostCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public sCustomerName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public iEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public Mobile As String
        
        ''' <summary>
        ''' Named iChannelID here and ChannelID in the manager contracts, so the element names
        ''' differ. This is also the only general-search request that carries a channel.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public iChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Thirteen parameters in Order sequence, with iChannelID placed just before strDealerCode.
        ''' For example, appending 2 and "D7" to the twelve values of the general search gives
        ''' iChannelID 2 and strDealerCode "D7". Passing arguments in the general search's order
        ''' would not compile, since the Integer and the String would be swapped.
        ''' </summary>
        Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal iChannelID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.sSaleOrderRef = sSaleOrderRef
            Me.sInvoiceRef = sInvoiceRef
            Me.iSiteID = iSiteID
            Me.iOrderStatusID = iOrderStatusID
            Me.dtStartDate = dtStartDate
            Me.dtEndDate = dtEndDate
            Me.sProductCode = sProductCode
            Me.sPostCode = sPostCode
            Me.sCustomerName = sCustomerName
            Me.iEmployeeID = iEmployeeID
            Me.Mobile = Mobile
            Me.iChannelID = iChannelID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchByteRetailResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SaleOrderSearchByteRetailResponse
        
        ''' <summary>
        ''' Byte-array result of the retail search, sent as base64 text like the other byte
        ''' responses.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderSearchByteRetailResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the array as given, and Nothing is accepted without complaint.
        ''' </summary>
        Public Sub New(ByVal SaleOrderSearchByteRetailResult() As Byte)
            MyBase.New
            ' Stores the reference rather than a copy, so the caller and this object share one
            ' array.
            Me.SaleOrderSearchByteRetailResult = SaleOrderSearchByteRetailResult
        End Sub
    End Class
End Namespace
