' Defines the typed SOAP messages a WCF client exchanges for a set of sale order search operations
' and lead and customer load operations, with one request class and one response class per
' operation. Because IsWrapped is True, WCF writes each instance's body members inside one element
' named by WrapperName, in ascending Order, so those numbers fix the sequence of elements on the
' wire. Some requests also carry a cCalritroAuthentication value as a SOAP header, while the
' byte-variant requests declare none. Each response holds one result, either a DataSet or a byte
' array sent as base64 text. The classes hold no logic beyond constructors that copy their
' arguments into public fields, and Option Strict Off allows implicit narrowing conversions and
' late binding anywhere in the file.
Option Strict Off
Option Explicit On


Namespace ws
    
    ''' <summary>
    ''' Request for ReturnSaleOrderSearchByteRetail, with seventeen body members at Order 0 through
    ''' 16. The service sees only the WrapperName and the member names, not the class name, so
    ''' renaming the class changes nothing on the wire, while changing WrapperName or any Order
    ''' value changes the message that is sent. DebuggerStepThroughAttribute makes stepping into
    ''' these members skip them in the debugger.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReturnSaleOrderSearchByteRetail", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ReturnSaleOrderSearchByteRetailRequest
        
        ''' <summary>
        ''' WCF sorts body members by Order before writing them, so this element goes first whatever
        ''' position the field has in the class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public sSaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sInvoiceRef As String
        
        ''' <summary>
        ''' Integer fields are value types and cannot be left out, so an unset iSiteID or
        ''' iOrderStatusID is still sent, with the value 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iOrderStatusID As Integer
        
        ''' <summary>
        ''' Date is also a value type, so an instance built with the parameterless constructor sends
        ''' both dates as Date.MinValue unless the caller sets them first.
        ''' </summary>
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
        
        ''' <summary>
        ''' No Name is given, so the element takes the field's name; renaming Mobile to match the
        ''' prefixes of the fields around it would rename the element the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public Mobile As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public iChannelID As Integer
        
        ''' <summary>
        ''' The three Boolean flags at Order 12, 13 and 14 are separate fields, nothing here stops a
        ''' caller from setting more than one of them, and each one is always sent as true or false.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public bOnlyReturnable As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public bReturnsOnly As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public bAllTypes As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
        Public sProductBarCode As String
        
        ''' <summary>
        ''' strDealerCode appears in every request class in this file, and in each one it holds the
        ''' highest Order, so a new member added after it needs a larger number.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Leaves every field at its default: Nothing for the strings, 0 for the integers, False
        ''' for the flags and Date.MinValue for the dates. Callers then set the public fields one by
        ''' one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes its arguments in the same sequence as their Order values, so a positional call
        ''' lines up with the wire order. Neighbouring parameters often share a type, such as
        ''' dtStartDate and dtEndDate or iSiteID and iOrderStatusID, so swapping them still compiles
        ''' and quietly swaps the values in the message. Named arguments avoid this.
        ''' </summary>
        Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal iChannelID As Integer, ByVal bOnlyReturnable As Boolean, ByVal bReturnsOnly As Boolean, ByVal bAllTypes As Boolean, ByVal sProductBarCode As String, ByVal strDealerCode As String)
            MyBase.New
            ' Each parameter has the same name as a field, so the Me qualifier is required;
            ' without it the line would assign the parameter to itself and leave the field at its
            ' default.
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
            Me.bOnlyReturnable = bOnlyReturnable
            Me.bReturnsOnly = bReturnsOnly
            Me.bAllTypes = bAllTypes
            Me.sProductBarCode = sProductBarCode
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for ReturnSaleOrderSearchByteRetail. The reply is matched by its wrapper element,
    ''' named for the operation with Response appended, and it carries a single byte array rather
    ''' than a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReturnSaleOrderSearchByteRetailResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ReturnSaleOrderSearchByteRetailResponse
        
        ''' <summary>
        ''' When the XmlSerializer handles this contract, DataType base64Binary makes the array
        ''' travel as base64 text, four characters for every three bytes; a 300-byte result is sent
        ''' as 400 characters. If the element is absent, the field keeps its default, Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public ReturnSaleOrderSearchByteRetailResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as given and copies no bytes, so later changes to the
        ''' caller's array also show through this field.
        ''' </summary>
        Public Sub New(ByVal ReturnSaleOrderSearchByteRetailResult() As Byte)
            MyBase.New
            Me.ReturnSaleOrderSearchByteRetailResult = ReturnSaleOrderSearchByteRetailResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SaleOrderSearchForCustomerRetail, with ten body members at Order 0 to 9. Unlike
    ''' most request classes here, its name has no Request suffix, and its response class uses the
    ''' same name with a 1 appended; only the two WrapperName values tie the pair to the operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForCustomerRetail", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSearchForCustomerRetail
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer
        
        ''' <summary>
        ''' Element names come from the field names, so this contract sends SiteID and OrderStatusID
        ''' where ReturnSaleOrderSearchByteRetailRequest sends iSiteID and iOrderStatusID. A value
        ''' moved from one contract to the other keeps its number but goes out under a different
        ''' element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public OrderStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public StartDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public EndDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public ProductCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public bAllTypes As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 to 9. SiteID, OrderStatusID, EmployeeID and ChannelID are all
        ''' Integer, and StartDate and EndDate are both Date, so a positional call that swaps any
        ''' two of them still compiles.
        ''' </summary>
        Public Sub New(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal bAllTypes As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.CustomerID = CustomerID
            Me.SiteID = SiteID
            Me.OrderStatusID = OrderStatusID
            Me.StartDate = StartDate
            Me.EndDate = EndDate
            Me.ProductCode = ProductCode
            Me.EmployeeID = EmployeeID
            Me.ChannelID = ChannelID
            Me.bAllTypes = bAllTypes
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Despite its name, this is the response to SaleOrderSearchForCustomerRetail: its WrapperName
    ''' ends in Response, and WCF reads the reply by that element, not by the class name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForCustomerRetailResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSearchForCustomerRetail1
        
        ''' <summary>
        ''' DataSet implements IXmlSerializable, so it writes and reads its own XML, including its
        ''' schema, instead of having the serializer take it apart member by member. If no result
        ''' element arrives, the field stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SaleOrderSearchForCustomerRetailResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the DataSet reference it is given and makes no copy, so changes made through
        ''' either reference are seen through both.
        ''' </summary>
        Public Sub New(ByVal SaleOrderSearchForCustomerRetailResult As System.Data.DataSet)
            MyBase.New
            Me.SaleOrderSearchForCustomerRetailResult = SaleOrderSearchForCustomerRetailResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SaleOrderSearchForCustomerRetailWithNote. Its first nine body members match
    ''' SaleOrderSearchForCustomerRetail in name, type and Order; Note at 9 and LoginUser at 10 come
    ''' next, which moves strDealerCode from Order 9 to Order 11.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForCustomerRetailWithNote", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSearchForCustomerRetailWithNote
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public OrderStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public StartDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public EndDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public ProductCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public bAllTypes As Boolean
        
        ''' <summary>
        ''' Placing Note and LoginUser before strDealerCode is what moves it to Order 11, so the
        ''' Order values of these three fields have to change together.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public Note As String
        
        ''' <summary>
        ''' LoginUser is an Integer, unlike the String fields beside it, so it is always sent, with
        ''' 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public LoginUser As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 to 11. Compared with the SaleOrderSearchForCustomerRetail
        ''' constructor, Note and LoginUser sit between bAllTypes and strDealerCode, so a call
        ''' rewritten from that constructor must insert them there rather than append them.
        ''' </summary>
        Public Sub New(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal bAllTypes As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.CustomerID = CustomerID
            Me.SiteID = SiteID
            Me.OrderStatusID = OrderStatusID
            Me.StartDate = StartDate
            Me.EndDate = EndDate
            Me.ProductCode = ProductCode
            Me.EmployeeID = EmployeeID
            Me.ChannelID = ChannelID
            Me.bAllTypes = bAllTypes
            Me.Note = Note
            Me.LoginUser = LoginUser
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for SaleOrderSearchForCustomerRetailWithNote; as with the plain search, only its
    ''' WrapperName and the 1 suffix tell it apart from the request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForCustomerRetailWithNoteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderSearchForCustomerRetailWithNote1
        
        ''' <summary>
        ''' The result is a DataSet, as in the plain search response, and it stays Nothing when the
        ''' body carries no result element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SaleOrderSearchForCustomerRetailWithNoteResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleOrderSearchForCustomerRetailWithNoteResult As System.Data.DataSet)
            MyBase.New
            Me.SaleOrderSearchForCustomerRetailWithNoteResult = SaleOrderSearchForCustomerRetailWithNoteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for all data about one lead. cCalritroAuthentication is marked with
    ''' MessageHeaderAttribute, so it goes in the SOAP header, outside the wrapper element, and
    ''' takes no Order. Only iLeadID and strDealerCode are body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LeadAllDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class LeadAllDataLoadRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iLeadID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The header value comes first, then the two body members in their Order. The header
        ''' reference is stored as given, so one authentication object passed to several requests is
        ''' shared by all of them.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iLeadID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iLeadID = iLeadID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for LeadAllDataLoad, with one DataSet result at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LeadAllDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class LeadAllDataLoadResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public LeadAllDataLoadResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LeadAllDataLoadResult As System.Data.DataSet)
            MyBase.New
            Me.LeadAllDataLoadResult = LeadAllDataLoadResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for LeadDetailLoad. Its shape matches LeadAllDataLoadRequest exactly, with the same
    ''' header and the same two body members at Order 0 and 1, so only the wrapper name tells the
    ''' two operations apart on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LeadDetailLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class LeadDetailLoadRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iLeadID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same argument sequence as the LeadAllDataLoadRequest constructor, so a call moved
        ''' between the two compiles unchanged and only the operation it reaches differs.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iLeadID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iLeadID = iLeadID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for LeadDetailLoad; its DataSet result is kept apart from LeadAllDataLoadResult by
    ''' its member name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LeadDetailLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class LeadDetailLoadResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public LeadDetailLoadResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LeadDetailLoadResult As System.Data.DataSet)
            MyBase.New
            Me.LeadDetailLoadResult = LeadDetailLoadResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for CustomerAllDataLoad: the authentication header, iCustomerID at Order 0 and
    ''' strDealerCode at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAllDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerAllDataLoadRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iCustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Header first, then iCustomerID and strDealerCode, matching the order used by the lead
        ''' requests above.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iCustomerID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iCustomerID = iCustomerID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for CustomerAllDataLoad, carrying one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAllDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerAllDataLoadResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerAllDataLoadResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerAllDataLoadResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerAllDataLoadResult = CustomerAllDataLoadResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Byte variant of CustomerAllDataLoad. Unlike CustomerAllDataLoadRequest, it declares no
    ''' cCalritroAuthentication header. Its body fields and their Order are otherwise the same.
    ''' Moving a call between the two variants changes whether that header is sent at all.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAllDataLoadByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerAllDataLoadByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iCustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' With no header field, the constructor takes only the two body values, so a call moved
        ''' from CustomerAllDataLoadRequest has to drop its first argument.
        ''' </summary>
        Public Sub New(ByVal iCustomerID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iCustomerID = iCustomerID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for CustomerAllDataLoadByte. The result is raw bytes rather than a DataSet, and
    ''' nothing in this class says how those bytes are laid out, so turning them back into data
    ''' happens outside this type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAllDataLoadByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerAllDataLoadByteResponse
        
        ''' <summary>
        ''' Marked base64Binary like the other byte results, so under the XmlSerializer the array
        ''' travels as base64 text and grows by about a third in size.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public CustomerAllDataLoadByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerAllDataLoadByteResult() As Byte)
            MyBase.New
            Me.CustomerAllDataLoadByteResult = CustomerAllDataLoadByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Byte variant of LeadAllDataLoad. Like the other byte requests in this file, it has no
    ''' cCalritroAuthentication header. iLeadID and strDealerCode keep Order 0 and 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LeadAllDataLoadByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class LeadAllDataLoadByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iLeadID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes only iLeadID and strDealerCode, in their Order, with no header argument.
        ''' </summary>
        Public Sub New(ByVal iLeadID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iLeadID = iLeadID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for LeadAllDataLoadByte, with a single byte array result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LeadAllDataLoadByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class LeadAllDataLoadByteResponse
        
        ''' <summary>
        ''' Stays Nothing if the reply has no result element, so a caller reading its Length must
        ''' handle that case first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public LeadAllDataLoadByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LeadAllDataLoadByteResult() As Byte)
            MyBase.New
            Me.LeadAllDataLoadByteResult = LeadAllDataLoadByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for CustomerB2BAllLookupDataDataLoad; the repeated Data is part of the wrapper name,
    ''' and the wrapper name has to stay as written to reach the same operation. It is the only
    ''' request here with a single body member, strDealerCode at Order 0, next to the authentication
    ''' header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BAllLookupDataDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerB2BAllLookupDataDataLoadRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the header and the dealer code only; no customer or lead ID goes with this
        ''' request.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for CustomerB2BAllLookupDataDataLoad, carrying one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BAllLookupDataDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerB2BAllLookupDataDataLoadResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerB2BAllLookupDataDataLoadResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerB2BAllLookupDataDataLoadResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerB2BAllLookupDataDataLoadResult = CustomerB2BAllLookupDataDataLoadResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for CustomerB2BAllDataLoad, with the same shape as CustomerAllDataLoadRequest: the
    ''' header, iCustomerID at Order 0 and strDealerCode at Order 1. Only the wrapper names differ.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BAllDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerB2BAllDataLoadRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iCustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iCustomerID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iCustomerID = iCustomerID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for CustomerB2BAllDataLoad, with one DataSet result at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BAllDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerB2BAllDataLoadResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerB2BAllDataLoadResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerB2BAllDataLoadResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerB2BAllDataLoadResult = CustomerB2BAllDataLoadResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Byte variant of CustomerB2BAllDataLoad. Like the other byte requests it declares no
    ''' cCalritroAuthentication header, so switching a call to it stops that header from being sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BAllDataLoadByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerB2BAllDataLoadByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iCustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the two body values only, in their Order.
        ''' </summary>
        Public Sub New(ByVal iCustomerID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iCustomerID = iCustomerID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for CustomerB2BAllDataLoadByte, carrying the result as bytes instead of a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BAllDataLoadByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerB2BAllDataLoadByteResponse
        
        ''' <summary>
        ''' Sent as base64Binary text; if the element is absent, the field keeps its default,
        ''' Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public CustomerB2BAllDataLoadByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference without copying its contents.
        ''' </summary>
        Public Sub New(ByVal CustomerB2BAllDataLoadByteResult() As Byte)
            MyBase.New
            Me.CustomerB2BAllDataLoadByteResult = CustomerB2BAllDataLoadByteResult
        End Sub
    End Class
End Namespace
