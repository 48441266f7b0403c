
''' <summary>
''' Defines paired request and response message contracts for a SOAP service in the wsMain
''' namespace, each pair standing for one call's wrapped body. A request object carries the call's
''' arguments as ordered body members. Requests with Byte in their name send no header; of the
''' others, only GetCustomerLatestContractEndDateWithConnection leaves out the
''' cCalritroAuthentication SOAP header. Every response holds exactly one result member, either a
''' System.Data.DataSet or a Byte array marked as base64Binary. Nothing is shared between classes: a
''' caller fills a request's fields before it is serialized and reads the single result field after
''' a reply is deserialized. Wire names come from WrapperName and the namespace strings rather than
''' from class names, which is how SaleOrderSearchForCustomerRetail1 maps to a
''' SaleOrderSearchForCustomerRetailResponse element.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForCustomerRetailResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class SaleOrderSearchForCustomerRetail1
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SaleOrderSearchForCustomerRetailResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaleOrderSearchForCustomerRetailResult As System.Data.DataSet)
        MyBase.New
        Me.SaleOrderSearchForCustomerRetailResult = SaleOrderSearchForCustomerRetailResult
    End Sub
End Class

''' <summary>
''' Serialized as a LeadAllDataLoad wrapper element. For example, iLeadID 42 with strDealerCode "D1"
''' yields a wrapper holding an iLeadID element of 42 followed by a strDealerCode element of D1,
''' while the authentication object travels separately in the SOAP header.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="LeadAllDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class LeadAllDataLoadRequest
    
    ''' <summary>
    ''' MessageHeaderAttribute puts this object in the SOAP header instead of inside the wrapper, so
    ''' it takes no part in the body Order sequence.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication
    
    ''' <summary>
    ''' Order 0 places this element first inside the wrapper; swapping the Order values of the two
    ''' body members would swap their positions in the XML.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iLeadID As Integer
    
    ''' <summary>
    ''' Order 1 puts the dealer code after iLeadID. The element name is taken from the field name,
    ''' so renaming the field changes the XML element name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Leaves every member at its default: Nothing for the header object and strDealerCode, 0 for
    ''' iLeadID. A caller that uses it must assign the fields before sending.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Each parameter shadows the field of the same name, so Me is what directs each assignment to
    ''' the field rather than back to the parameter.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iLeadID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.iLeadID = iLeadID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Read from a LeadAllDataLoadResponse wrapper. Its one body member receives whatever DataSet the
''' reply carries.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="LeadAllDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class LeadAllDataLoadResponse
    
    ''' <summary>
    ''' Holds the deserialized reply, and stays Nothing until a reply is read into this object or
    ''' the filling constructor is used.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public LeadAllDataLoadResult As System.Data.DataSet
    
    ''' <summary>
    ''' Leaves LeadAllDataLoadResult as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the DataSet reference as given, so the field and the argument refer to the same
    ''' object.
    ''' </summary>
    Public Sub New(ByVal LeadAllDataLoadResult As System.Data.DataSet)
        MyBase.New
        Me.LeadAllDataLoadResult = LeadAllDataLoadResult
    End Sub
End Class

''' <summary>
''' Has the same shape as LeadAllDataLoadRequest, a header plus iLeadID and strDealerCode, but the
''' LeadDetailLoad wrapper name makes it a different element on the wire.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="LeadDetailLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class LeadDetailLoadRequest
    
    ''' <summary>
    ''' Sent in the SOAP header, outside the LeadDetailLoad wrapper.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication
    
    ''' <summary>
    ''' First body element, at Order 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iLeadID As Integer
    
    ''' <summary>
    ''' Second body element, at Order 1.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' All fields keep their defaults until they are assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter order (header, id, dealer code) matches the order in which the members are
    ''' declared.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iLeadID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.iLeadID = iLeadID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Maps the LeadDetailLoadResponse wrapper to a single DataSet field.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="LeadDetailLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class LeadDetailLoadResponse
    
    ''' <summary>
    ''' Empty until a reply has been deserialized into it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public LeadDetailLoadResult As System.Data.DataSet
    
    ''' <summary>
    ''' Leaves LeadDetailLoadResult as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps a reference to the given DataSet; nothing is copied.
    ''' </summary>
    Public Sub New(ByVal LeadDetailLoadResult As System.Data.DataSet)
        MyBase.New
        Me.LeadDetailLoadResult = LeadDetailLoadResult
    End Sub
End Class

''' <summary>
''' Customer counterpart of LeadAllDataLoadRequest, using the same layout with iCustomerID in place
''' of iLeadID, under the CustomerAllDataLoad wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAllDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CustomerAllDataLoadRequest
    
    ''' <summary>
    ''' Header member, which CustomerAllDataLoadByteRequest lacks.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication
    
    ''' <summary>
    ''' Order 0, so the customer id comes ahead of the dealer code in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iCustomerID As Integer
    
    ''' <summary>
    ''' Order 1, the last body element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' iCustomerID starts at 0 and both reference fields start at Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Each parameter is written to the field it shadows, so the finished object is ready to send
    ''' with its header and both body members set.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iCustomerID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.iCustomerID = iCustomerID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Result side of the CustomerAllDataLoad exchange, carrying a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAllDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerAllDataLoadResponse
    
    ''' <summary>
    ''' Holds the DataSet read from the CustomerAllDataLoadResponse wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerAllDataLoadResult As System.Data.DataSet
    
    ''' <summary>
    ''' Leaves CustomerAllDataLoadResult as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the reference without copying the DataSet.
    ''' </summary>
    Public Sub New(ByVal CustomerAllDataLoadResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerAllDataLoadResult = CustomerAllDataLoadResult
    End Sub
End Class

''' <summary>
''' Unlike CustomerAllDataLoadRequest, this contract declares no header member, so no
''' cCalritroAuthentication header goes out with it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAllDataLoadByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class CustomerAllDataLoadByteRequest
    
    ''' <summary>
    ''' Order 0, first inside the CustomerAllDataLoadByte wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iCustomerID As Integer
    
    ''' <summary>
    ''' Order 1, following the customer id.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Both fields keep their defaults (0 and Nothing).
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes only the two body values, since this contract has no header slot to fill.
    ''' </summary>
    Public Sub New(ByVal iCustomerID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.iCustomerID = iCustomerID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Returns raw bytes instead of a DataSet; the bytes are handed to the caller as they arrive, with
''' no decoding done here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAllDataLoadByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerAllDataLoadByteResponse
    
    ''' <summary>
    ''' Combined with the base64Binary data type, this tells the XML serializer to write the array
    ''' as base64 text inside the element whenever that serializer handles the message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public CustomerAllDataLoadByteResult() As Byte
    
    ''' <summary>
    ''' Leaves the array as Nothing, which is distinct from an array of length 0.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Array assignment copies only the reference, so later changes to the caller's array show
    ''' through this field.
    ''' </summary>
    Public Sub New(ByVal CustomerAllDataLoadByteResult() As Byte)
        MyBase.New
        Me.CustomerAllDataLoadByteResult = CustomerAllDataLoadByteResult
    End Sub
End Class

''' <summary>
''' Byte form of the lead load, with no header and two ordered body members under the
''' LeadAllDataLoadByte wrapper.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="LeadAllDataLoadByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class LeadAllDataLoadByteRequest
    
    ''' <summary>
    ''' Order 0 element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iLeadID As Integer
    
    ''' <summary>
    ''' Order 1 element, after iLeadID.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Starts with iLeadID at 0 and strDealerCode as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns both body values; there is no header member to set.
    ''' </summary>
    Public Sub New(ByVal iLeadID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.iLeadID = iLeadID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reads a base64Binary array from the LeadAllDataLoadByteResponse wrapper.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="LeadAllDataLoadByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class LeadAllDataLoadByteResponse
    
    ''' <summary>
    ''' The order in which the two attributes are written does not matter; they carry the same
    ''' meaning as on CustomerAllDataLoadByteResult.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public LeadAllDataLoadByteResult() As Byte
    
    ''' <summary>
    ''' Leaves the array as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Shares the caller's array reference rather than copying it.
    ''' </summary>
    Public Sub New(ByVal LeadAllDataLoadByteResult() As Byte)
        MyBase.New
        Me.LeadAllDataLoadByteResult = LeadAllDataLoadByteResult
    End Sub
End Class

''' <summary>
''' Carries only the dealer code in the body, at Order 0, plus the authentication header, because
''' this call takes no customer id.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BAllLookupDataDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerB2BAllLookupDataDataLoadRequest
    
    ''' <summary>
    ''' Header member, sent outside the CustomerB2BAllLookupDataDataLoad wrapper.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication
    
    ''' <summary>
    ''' Sole body member, so the wrapper holds just this one element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Both members start as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the header and the single body value.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' One DataSet result under the CustomerB2BAllLookupDataDataLoadResponse wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BAllLookupDataDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CustomerB2BAllLookupDataDataLoadResponse
    
    ''' <summary>
    ''' Remains Nothing until a reply is deserialized into it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerB2BAllLookupDataDataLoadResult As System.Data.DataSet
    
    ''' <summary>
    ''' No fields are set.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given DataSet reference.
    ''' </summary>
    Public Sub New(ByVal CustomerB2BAllLookupDataDataLoadResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerB2BAllLookupDataDataLoadResult = CustomerB2BAllLookupDataDataLoadResult
    End Sub
End Class

''' <summary>
''' Uses the header, iCustomerID, strDealerCode layout under the CustomerB2BAllDataLoad wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BAllDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CustomerB2BAllDataLoadRequest
    
    ''' <summary>
    ''' Travels in the SOAP header.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication
    
    ''' <summary>
    ''' Order 0 body element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iCustomerID As Integer
    
    ''' <summary>
    ''' Order 1 body element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' All members keep their defaults.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the three arguments into the fields they shadow.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iCustomerID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.iCustomerID = iCustomerID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' DataSet result under the CustomerB2BAllDataLoadResponse wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BAllDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CustomerB2BAllDataLoadResponse
    
    ''' <summary>
    ''' Stays Nothing until a reply is read.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerB2BAllDataLoadResult As System.Data.DataSet
    
    ''' <summary>
    ''' Leaves the result as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given reference.
    ''' </summary>
    Public Sub New(ByVal CustomerB2BAllDataLoadResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerB2BAllDataLoadResult = CustomerB2BAllDataLoadResult
    End Sub
End Class

''' <summary>
''' Header-less Byte variant of the B2B customer load, using the same two body members as
''' CustomerB2BAllDataLoadRequest.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BAllDataLoadByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerB2BAllDataLoadByteRequest
    
    ''' <summary>
    ''' Order 0, first in the wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iCustomerID As Integer
    
    ''' <summary>
    ''' Order 1, second in the wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Both fields keep their defaults.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets only body members, since this contract declares no header.
    ''' </summary>
    Public Sub New(ByVal iCustomerID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.iCustomerID = iCustomerID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Base64 byte result under the CustomerB2BAllDataLoadByteResponse wrapper.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BAllDataLoadByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerB2BAllDataLoadByteResponse
    
    ''' <summary>
    ''' Written and read as base64 text when the XML serializer is in use.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public CustomerB2BAllDataLoadByteResult() As Byte
    
    ''' <summary>
    ''' Leaves the array as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference as passed.
    ''' </summary>
    Public Sub New(ByVal CustomerB2BAllDataLoadByteResult() As Byte)
        MyBase.New
        Me.CustomerB2BAllDataLoadByteResult = CustomerB2BAllDataLoadByteResult
    End Sub
End Class

''' <summary>
''' Dealer-side lookup request. Like the B2B lookup request, its body holds only strDealerCode, and
''' the authentication object travels in the header.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="DealerAllLookupDataDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class DealerAllLookupDataDataLoadRequest
    
    ''' <summary>
    ''' Header member, outside the wrapper.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication
    
    ''' <summary>
    ''' The only body member, at Order 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Both fields start as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills the header and the dealer code.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' DataSet result under the DealerAllLookupDataDataLoadResponse wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="DealerAllLookupDataDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class DealerAllLookupDataDataLoadResponse
    
    ''' <summary>
    ''' Remains Nothing until filled from a reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DealerAllLookupDataDataLoadResult As System.Data.DataSet
    
    ''' <summary>
    ''' No fields are set.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the reference without copying it.
    ''' </summary>
    Public Sub New(ByVal DealerAllLookupDataDataLoadResult As System.Data.DataSet)
        MyBase.New
        Me.DealerAllLookupDataDataLoadResult = DealerAllLookupDataDataLoadResult
    End Sub
End Class

''' <summary>
''' Dealer counterpart of the customer and lead loads. Its id field is named miDealerID, and that
''' name is also the XML element name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="DealerAllDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DealerAllDataLoadRequest
    
    ''' <summary>
    ''' Sent as a SOAP header.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication
    
    ''' <summary>
    ''' Order 0. On the wire the element is called miDealerID, so renaming the field would rename
    ''' the element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public miDealerID As Integer
    
    ''' <summary>
    ''' Order 1, after miDealerID.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Leaves miDealerID at 0 and both references as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the header, the id and the code into their same-named fields.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal miDealerID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.miDealerID = miDealerID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' DataSet result under the DealerAllDataLoadResponse wrapper.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="DealerAllDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class DealerAllDataLoadResponse
    
    ''' <summary>
    ''' Holds the reply's DataSet once it has been deserialized.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DealerAllDataLoadResult As System.Data.DataSet
    
    ''' <summary>
    ''' Leaves the result as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the given reference.
    ''' </summary>
    Public Sub New(ByVal DealerAllDataLoadResult As System.Data.DataSet)
        MyBase.New
        Me.DealerAllDataLoadResult = DealerAllDataLoadResult
    End Sub
End Class

''' <summary>
''' Header-less Byte form of the dealer load.
''' </summary>
<System.ServiceModel.MessageContractAttribute(WrapperName:="DealerAllDataLoadByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class DealerAllDataLoadByteRequest
    
    ''' <summary>
    ''' Order 0 element, named miDealerID on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public miDealerID As Integer
    
    ''' <summary>
    ''' Order 1 element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Fields keep their defaults.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the two body values only.
    ''' </summary>
    Public Sub New(ByVal miDealerID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.miDealerID = miDealerID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Base64 byte result under the DealerAllDataLoadByteResponse wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="DealerAllDataLoadByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class DealerAllDataLoadByteResponse
    
    ''' <summary>
    ''' Base64Binary marking for the XML serializer, as on the other Byte results.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DealerAllDataLoadByteResult() As Byte
    
    ''' <summary>
    ''' Leaves the array as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Shares the caller's array reference.
    ''' </summary>
    Public Sub New(ByVal DealerAllDataLoadByteResult() As Byte)
        MyBase.New
        Me.DealerAllDataLoadByteResult = DealerAllDataLoadByteResult
    End Sub
End Class

''' <summary>
''' The class name equals its wrapper name, so the matching response class takes the suffix 1
''' instead of Response. It sends five body members and no header.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetCustomerLatestContractEndDateWithConnection", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetCustomerLatestContractEndDateWithConnection
    
    ''' <summary>
    ''' Order 0. The element name intCustomerID differs from the iCustomerID used by the other
    ''' requests, so each contract has to keep its own field names.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public intCustomerID As Integer
    
    ''' <summary>
    ''' Order 1, second in the wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public PhoneNumber As String
    
    ''' <summary>
    ''' Order 2. Its lowercase name dealerCode, unlike strDealerCode elsewhere, is the exact element
    ''' name, and XML element names are case-sensitive.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public dealerCode As String
    
    ''' <summary>
    ''' Order 3.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ConnectionID As Integer
    
    ''' <summary>
    ''' Order 4, the last body element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public NetworkID As Integer
    
    ''' <summary>
    ''' Leaves both integers and intCustomerID at 0, and both strings as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameter order follows the Order values 0 to 4. For example, New(5, "555", "D1", 2, 3)
    ''' emits intCustomerID 5, PhoneNumber 555, dealerCode D1, ConnectionID 2 and NetworkID 3, in
    ''' that order.
    ''' </summary>
    Public Sub New(ByVal intCustomerID As Integer, ByVal PhoneNumber As String, ByVal dealerCode As String, ByVal ConnectionID As Integer, ByVal NetworkID As Integer)
        MyBase.New
        Me.intCustomerID = intCustomerID
        Me.PhoneNumber = PhoneNumber
        Me.dealerCode = dealerCode
        Me.ConnectionID = ConnectionID
        Me.NetworkID = NetworkID
    End Sub
End Class

''' <summary>
''' Maps the GetCustomerLatestContractEndDateWithConnectionResponse wrapper; the suffix 1 keeps this
''' class name apart from the request class of the same base name.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="GetCustomerLatestContractEndDateWithConnectionResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class GetCustomerLatestContractEndDateWithConnection1
    
    ''' <summary>
    ''' Receives the reply's DataSet.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public GetCustomerLatestContractEndDateWithConnectionResult As System.Data.DataSet
    
    ''' <summary>
    ''' Leaves the result as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given DataSet reference.
    ''' </summary>
    Public Sub New(ByVal GetCustomerLatestContractEndDateWithConnectionResult As System.Data.DataSet)
        MyBase.New
        Me.GetCustomerLatestContractEndDateWithConnectionResult = GetCustomerLatestContractEndDateWithConnectionResult
    End Sub
End Class

''' <summary>
''' Carries three body members (customer id, employee id and dealer code) with no header, under the
''' CustomerInitialByteList wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerInitialByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class CustomerInitialByteListRequest
    
    ''' <summary>
    ''' Order 0 element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iCustomerID As Integer
    
    ''' <summary>
    ''' Order 1, so the employee id sits between the customer id and the dealer code.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iEmployeeID As Integer
    
    ''' <summary>
    ''' Order 2, the last body element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Both integers start at 0 and the string starts as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow the body Order sequence: customer, employee, dealer code.
    ''' </summary>
    Public Sub New(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.iCustomerID = iCustomerID
        Me.iEmployeeID = iEmployeeID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Base64 byte result under the CustomerInitialByteListResponse wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerInitialByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerInitialByteListResponse
    
    ''' <summary>
    ''' Written as base64 text when the XML serializer handles the message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public CustomerInitialByteListResult() As Byte
    
    ''' <summary>
    ''' Leaves the array as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps a reference to the caller's array.
    ''' </summary>
    Public Sub New(ByVal CustomerInitialByteListResult() As Byte)
        MyBase.New
        Me.CustomerInitialByteListResult = CustomerInitialByteListResult
    End Sub
End Class

''' <summary>
''' List request with an authentication header. Its id member is named iID rather than iCustomerID,
''' and that name is what appears on the wire.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class CustomerListRequest
    
    ''' <summary>
    ''' Header member, outside the CustomerList wrapper.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication
    
    ''' <summary>
    ''' Order 0. Serialized under the element name iID.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iID As Integer
    
    ''' <summary>
    ''' Order 1, after iID.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' All members keep their defaults until assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the header and both body values, using Me to reach the fields that the parameters
    ''' shadow.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As EmailReaderService.ws.cCalritroAuthentication, ByVal iID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.iID = iID
        Me.strDealerCode = strDealerCode
    End Sub
End Class
