' Defines the wrapped SOAP message contracts that a service client uses to send requests and
' receive replies for several operations of one web service. Request classes are matched to
' response classes only by their WrapperName strings. A caller fills a request either field by
' field after the parameterless constructor, or all at once through the full constructor. The
' client channel then writes the public fields as body elements inside a wrapper element in the
' shared namespace, ordered by each member's Order value. Replies come back as the matching
' response class, carrying a DataSet, a byte array sent as base64 text, or a Boolean with an error
' string; the classes hold no logic and share no state.
Option Strict On
Option Explicit On


Namespace ws
    
    ''' <summary>
    ''' Request for ImportedLeadDetailSearch. Because IsWrapped is true, the four body fields are
    ''' written as children of one element named by WrapperName in WrapperNamespace. Changing either
    ''' string changes the message, so the service would no longer recognise it, even though the
    ''' class name itself never appears on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportedLeadDetailSearch", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ImportedLeadDetailSearchRequest
        
        ''' <summary>
        ''' Order values 0 to 3 fix the sequence of elements inside the wrapper. That sequence must
        ''' match the service's message schema, so renumbering or reordering these members changes
        ''' the wire format even if the code still compiles.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public Name As String
        
        ''' <summary>
        ''' As an Integer this field is always serialized; if the caller never sets it, 0 goes out
        ''' and looks the same on the wire as an explicit 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public intLeadImportID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public PostCode As String
        
        ''' <summary>
        ''' Every request class in this file carries strDealerCode, though its Order position
        ''' differs between contracts.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Leaves the strings as Nothing and the integer at 0. The serializer needs a public
        ''' parameterless constructor to build instances when reading messages of this shape, so
        ''' keep it public.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name. The Me. prefix is required because
        ''' the parameters shadow the fields; without it each assignment would write the parameter
        ''' back to itself and leave the field unset.
        ''' </summary>
        Public Sub New(ByVal Name As String, ByVal intLeadImportID As Integer, ByVal PostCode As String, ByVal strDealerCode As String)
            MyBase.New
            Me.Name = Name
            Me.intLeadImportID = intLeadImportID
            Me.PostCode = PostCode
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response paired with ImportedLeadDetailSearchRequest through its wrapper name, which is the
    ''' request's wrapper name plus Response; the single body member is the result as raw bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportedLeadDetailSearchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ImportedLeadDetailSearchResponse
        
        ''' <summary>
        ''' With DataType base64Binary, the XmlSerializer writes the byte array as base64 text
        ''' inside one element. For example, the three bytes 1, 2, 3 travel as AQID. This class
        ''' never interprets the bytes; decoding them is left to whoever reads the field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public ImportedLeadDetailSearchResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference rather than a copy, so later changes to that array
        ''' show through this field.
        ''' </summary>
        Public Sub New(ByVal ImportedLeadDetailSearchResult() As Byte)
            MyBase.New
            Me.ImportedLeadDetailSearchResult = ImportedLeadDetailSearchResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SearchMasterDataForSynchronze with five body members in Order 0 to 4, one of
    ''' which carries a whole DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchMasterDataForSynchronze", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SearchMasterDataForSynchronzeRequest
        
        ''' <summary>
        ''' seachDeaerCode and strDealerCode are separate String members at Order 0 and Order 4; the
        ''' constructor takes them in that same order, and swapping the two arguments would still
        ''' compile.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public seachDeaerCode As String
        
        ''' <summary>
        ''' A Date is a value type, so this element is always sent; if the caller never sets it, the
        ''' default Date value goes out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public EffetiveDate As Date
        
        ''' <summary>
        ''' Defaults to False when not set; like the other value-type members, it cannot be left out
        ''' of the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public Latest As Boolean
        
        ''' <summary>
        ''' The DataSet is written as XML through its own serialization, so all its tables travel
        ''' inside this one body element. A large DataSet therefore makes a large request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public dsProducts As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order values 0 to 4, so positional calls line up with the wire
        ''' sequence; the DataSet reference is stored without copying it.
        ''' </summary>
        Public Sub New(ByVal seachDeaerCode As String, ByVal EffetiveDate As Date, ByVal Latest As Boolean, ByVal dsProducts As System.Data.DataSet, ByVal strDealerCode As String)
            MyBase.New
            Me.seachDeaerCode = seachDeaerCode
            Me.EffetiveDate = EffetiveDate
            Me.Latest = Latest
            Me.dsProducts = dsProducts
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response matched to SearchMasterDataForSynchronzeRequest by wrapper name; its one body
    ''' member returns the result as bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchMasterDataForSynchronzeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SearchMasterDataForSynchronzeResponse
        
        ''' <summary>
        ''' Sent as base64 text; the class does not decode or check the bytes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SearchMasterDataForSynchronzeResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given array reference; passing Nothing leaves the field Nothing.
        ''' </summary>
        Public Sub New(ByVal SearchMasterDataForSynchronzeResult() As Byte)
            MyBase.New
            Me.SearchMasterDataForSynchronzeResult = SearchMasterDataForSynchronzeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SupplierCreditNotePendingListByte with only two body members, a site number and
    ''' the dealer code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierCreditNotePendingListByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SupplierCreditNotePendingListByteRequest
        
        ''' <summary>
        ''' An integer that is always serialized; 0 goes out when the caller has not set it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iLoggedinSite As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both fields through Me. because the parameter names shadow them.
        ''' </summary>
        Public Sub New(ByVal iLoggedinSite As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iLoggedinSite = iLoggedinSite
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for SupplierCreditNotePendingListByte, returning the list as one byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierCreditNotePendingListByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SupplierCreditNotePendingListByteResponse
        
        ''' <summary>
        ''' The bytes travel as base64 text, so the message is about four thirds the size of the
        ''' array; for example, 300 bytes become 400 characters.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SupplierCreditNotePendingListByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference directly, with no copy and no length check.
        ''' </summary>
        Public Sub New(ByVal SupplierCreditNotePendingListByteResult() As Byte)
            MyBase.New
            Me.SupplierCreditNotePendingListByteResult = SupplierCreditNotePendingListByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the manager variant of the pending credit note list. Here strDealerCode sits at
    ''' Order 1 and four more filters follow it, so the position of a member cannot be assumed from
    ''' the other contracts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierCreditNotePendingListForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SupplierCreditNotePendingListForManagerByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iLoggedinSite As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' sSupplierReturnRef and sDespatchRef are both Strings at Order 2 and 3; nothing here
        ''' checks their content, and Nothing is passed through as is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public sSupplierReturnRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public sDespatchRef As String
        
        ''' <summary>
        ''' iSupplierID and iStatusID are Integers, so an unset filter goes out as 0 and cannot be
        ''' told apart on the wire from an explicit 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public iSupplierID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public iStatusID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The six parameters mirror Order 0 to 5. Several neighbouring parameters share a type
        ''' (two Strings, then two Integers), so swapped arguments compile silently.
        ''' </summary>
        Public Sub New(ByVal iLoggedinSite As Integer, ByVal strDealerCode As String, ByVal sSupplierReturnRef As String, ByVal sDespatchRef As String, ByVal iSupplierID As Integer, ByVal iStatusID As Integer)
            MyBase.New
            Me.iLoggedinSite = iLoggedinSite
            Me.strDealerCode = strDealerCode
            Me.sSupplierReturnRef = sSupplierReturnRef
            Me.sDespatchRef = sDespatchRef
            Me.iSupplierID = iSupplierID
            Me.iStatusID = iStatusID
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for the manager variant; the wrapper name ties it to the request above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierCreditNotePendingListForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SupplierCreditNotePendingListForManagerByteResponse
        
        ''' <summary>
        ''' Result bytes are sent as base64 text and left undecoded here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SupplierCreditNotePendingListForManagerByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SupplierCreditNotePendingListForManagerByteResult() As Byte)
            MyBase.New
            Me.SupplierCreditNotePendingListForManagerByteResult = SupplierCreditNotePendingListForManagerByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for MessageComposeSelect_Secure. Unlike the other requests in this file, it carries
    ''' a SOAP header in addition to its wrapped body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MessageComposeSelect_Secure", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class MessageComposeSelect_SecureRequest
        
        ''' <summary>
        ''' MessageHeader places this object in the SOAP header rather than inside the wrapper
        ''' element. For that reason it has no Order value, and the body members' Order values start
        ''' at 0 without counting it.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' The first body element inside the wrapper, sent as 0 when left unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public MessageID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the header object first and then the body fields in Order sequence; the header
        ''' object is stored by reference.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal MessageID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.MessageID = MessageID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for MessageComposeSelect_Secure. It returns a DataSet directly rather than bytes,
    ''' and carries no header member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="MessageComposeSelect_SecureResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class MessageComposeSelect_SecureResponse
        
        ''' <summary>
        ''' Deserialized from the DataSet's own XML form in the reply body; it stays Nothing if the
        ''' constructor that sets it is not used.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public MessageComposeSelect_SecureResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal MessageComposeSelect_SecureResult As System.Data.DataSet)
            MyBase.New
            Me.MessageComposeSelect_SecureResult = MessageComposeSelect_SecureResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for DealerReturnListForManagerByte with eight body members in Order 0 to 7: four
    ''' text filters, a date range, a category and the dealer code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnListForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerReturnListForManagerByteRequest
        
        ''' <summary>
        ''' sDealer, sRANumber, sProduct and sTrackableNumber are all Strings; this class applies no
        ''' trimming or validation to them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public sDealer As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sRANumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public sProduct As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public sTrackableNumber As String
        
        ''' <summary>
        ''' FromDate and ToDate are both always sent. Nothing here checks that FromDate precedes
        ''' ToDate, so a reversed range reaches the service unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public FromDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public ToDate As Date
        
        ''' <summary>
        ''' An Integer category filter that defaults to 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public iProductCategoryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eight positional parameters follow the Order sequence. Four leading Strings and two
        ''' adjacent Dates mean a swapped pair compiles without error, so named arguments are the
        ''' safer way to call this constructor.
        ''' </summary>
        Public Sub New(ByVal sDealer As String, ByVal sRANumber As String, ByVal sProduct As String, ByVal sTrackableNumber As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal iProductCategoryID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.sDealer = sDealer
            Me.sRANumber = sRANumber
            Me.sProduct = sProduct
            Me.sTrackableNumber = sTrackableNumber
            Me.FromDate = FromDate
            Me.ToDate = ToDate
            Me.iProductCategoryID = iProductCategoryID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for DealerReturnListForManagerByte, returning the list as bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnListForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerReturnListForManagerByteResponse
        
        ''' <summary>
        ''' Written as base64 text; the content of the bytes is opaque to this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public DealerReturnListForManagerByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference unchanged.
        ''' </summary>
        Public Sub New(ByVal DealerReturnListForManagerByteResult() As Byte)
            MyBase.New
            Me.DealerReturnListForManagerByteResult = DealerReturnListForManagerByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for DealerReturnComplete. It has no EditorBrowsable attribute, so unlike most
    ''' classes here it appears in IntelliSense with default settings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnComplete", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerReturnCompleteRequest
        
        ''' <summary>
        ''' DealerReturnIDs is an Integer array sent as one body member holding a sequence of
        ''' elements; the constructor keeps the caller's array rather than copying it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DealerReturnIDs() As Integer
        
        ''' <summary>
        ''' DealerReturnStatusID and EmployeeID are Integers, always serialized, with 0 when the
        ''' caller has not set them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DealerReturnStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public EmployeeID As Integer
        
        ''' <summary>
        ''' sError appears both here (Order 3) and in DealerReturnCompleteResponse (Order 1). A
        ''' value can therefore travel to the service and a separate value can come back.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public sError As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns all five fields via Me.; the ID array is shared with the caller, not duplicated.
        ''' </summary>
        Public Sub New(ByVal DealerReturnIDs() As Integer, ByVal DealerReturnStatusID As Integer, ByVal EmployeeID As Integer, ByVal sError As String, ByVal strDealerCode As String)
            MyBase.New
            Me.DealerReturnIDs = DealerReturnIDs
            Me.DealerReturnStatusID = DealerReturnStatusID
            Me.EmployeeID = EmployeeID
            Me.sError = sError
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for DealerReturnComplete with two body members, a Boolean result followed by the
    ''' error string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnCompleteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerReturnCompleteResponse
        
        ''' <summary>
        ''' Defaults to False when the reply omits it, so a missing element reads the same as an
        ''' explicit False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DealerReturnCompleteResult As Boolean
        
        ''' <summary>
        ''' The returned error text at Order 1; it is Nothing if the reply carries no such element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sError As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the result flag and the error text together.
        ''' </summary>
        Public Sub New(ByVal DealerReturnCompleteResult As Boolean, ByVal sError As String)
            MyBase.New
            Me.DealerReturnCompleteResult = DealerReturnCompleteResult
            Me.sError = sError
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for PrepayConnectionFileInsertWithStatus. The class takes the bare operation name
    ''' without a Request suffix, and its response class is PrepayConnectionFileInsertWithStatus1;
    ''' the two are tied only by their wrapper names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PrepayConnectionFileInsertWithStatus", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class PrepayConnectionFileInsertWithStatus
        
        ''' <summary>
        ''' The input DataSet is serialized into the body as XML, so its size drives the message
        ''' size.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ds As System.Data.DataSet
        
        ''' <summary>
        ''' bRunbyService and bRunImmediately are Booleans that default to False; both are always
        ''' sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bRunbyService As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public bRunImmediately As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataSet reference and the flags in Order sequence; the two Boolean parameters
        ''' are adjacent, so swapping them compiles silently.
        ''' </summary>
        Public Sub New(ByVal ds As System.Data.DataSet, ByVal bRunbyService As Boolean, ByVal bRunImmediately As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.ds = ds
            Me.bRunbyService = bRunbyService
            Me.bRunImmediately = bRunImmediately
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for PrepayConnectionFileInsertWithStatus. The class name ends in 1 while the
    ''' wrapper name ends in Response, and the wire uses only the wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PrepayConnectionFileInsertWithStatusResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class PrepayConnectionFileInsertWithStatus1
        
        ''' <summary>
        ''' The returned DataSet, rebuilt from the reply body's XML.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public PrepayConnectionFileInsertWithStatusResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal PrepayConnectionFileInsertWithStatusResult As System.Data.DataSet)
            MyBase.New
            Me.PrepayConnectionFileInsertWithStatusResult = PrepayConnectionFileInsertWithStatusResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SaveCampaign: a DataSet of changes, an error count and the dealer code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveCampaign", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaveCampaignRequest
        
        ''' <summary>
        ''' dsChanges goes into the body as the DataSet's own XML, holding whatever rows and tables
        ''' the caller placed in it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dsChanges As System.Data.DataSet
        
        ''' <summary>
        ''' iErrorCount is in both this request and SaveCampaignResponse at the same Order 1. The
        ''' value sent and the value returned travel separately, so the caller reads the response
        ''' field for the service's count.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iErrorCount As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Field order in the parameters matches Order 0 to 2.
        ''' </summary>
        Public Sub New(ByVal dsChanges As System.Data.DataSet, ByVal iErrorCount As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.dsChanges = dsChanges
            Me.iErrorCount = iErrorCount
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for SaveCampaign, returning a DataSet and an error count.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveCampaignResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaveCampaignResponse
        
        ''' <summary>
        ''' The result DataSet at Order 0; it is Nothing when built with the parameterless
        ''' constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SaveCampaignResult As System.Data.DataSet
        
        ''' <summary>
        ''' The count returned by the service, 0 if the reply omits it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iErrorCount As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveCampaignResult As System.Data.DataSet, ByVal iErrorCount As Integer)
            MyBase.New
            Me.SaveCampaignResult = SaveCampaignResult
            Me.iErrorCount = iErrorCount
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SaveCampaignCompressed. It has the same three-member shape as
    ''' SaveCampaignRequest, except that the data goes as a byte array instead of a DataSet, while
    ''' iErrorCount and strDealerCode keep Order 1 and 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveCampaignCompressed", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaveCampaignCompressedRequest
        
        ''' <summary>
        ''' arrData is sent as base64 text; this class neither compresses nor decompresses it, it
        ''' only carries the bytes it is given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public arrData() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iErrorCount As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's byte array by reference together with the count and dealer code.
        ''' </summary>
        Public Sub New(ByVal arrData() As Byte, ByVal iErrorCount As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.arrData = arrData
            Me.iErrorCount = iErrorCount
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for SaveCampaignCompressed, mirroring SaveCampaignResponse with bytes in place of
    ''' the DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveCampaignCompressedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaveCampaignCompressedResponse
        
        ''' <summary>
        ''' Returned bytes arrive as base64 text and are left undecoded.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaveCampaignCompressedResult() As Byte
        
        ''' <summary>
        ''' The returned error count at Order 1, matching the request's position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iErrorCount As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveCampaignCompressedResult() As Byte, ByVal iErrorCount As Integer)
            MyBase.New
            Me.SaveCampaignCompressedResult = SaveCampaignCompressedResult
            Me.iErrorCount = iErrorCount
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the volume bonus dealer list. The wrapper name is a phrase with spaces while the
    ''' class name has none; only the wrapper string reaches the wire, so the class can be renamed
    ''' freely but the string cannot.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Volume Bonus Dealer list with criteria", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class VolumeBonusDealerlistwithcriteria
        
        ''' <summary>
        ''' Year and month are plain Integers with no range check here; a month of 13 or 0 is sent
        ''' exactly as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public Year As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public month As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public DealerCategoryID As Integer
        
        ''' <summary>
        ''' DealerIDs and NetworkIDs are single Strings rather than arrays; any list format inside
        ''' them is set by the caller and the service, not checked here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public DealerIDs As String
        
        ''' <summary>
        ''' An Integer filter sent as 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public AccountManagerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public NetworkIDs As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Seven positional parameters follow Order 0 to 6. Four of them are Integers (Year, month,
        ''' DealerCategoryID, AccountManagerID), so passing them out of order compiles without
        ''' complaint.
        ''' </summary>
        Public Sub New(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal AccountManagerID As Integer, ByVal NetworkIDs As String)
            MyBase.New
            Me.Year = Year
            Me.month = month
            Me.strDealerCode = strDealerCode
            Me.DealerCategoryID = DealerCategoryID
            Me.DealerIDs = DealerIDs
            Me.AccountManagerID = AccountManagerID
            Me.NetworkIDs = NetworkIDs
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for the volume bonus dealer list; its wrapper is the request's wrapper phrase plus
    ''' Response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Volume Bonus Dealer list with criteriaResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class VolumeBonusDealerlistwithcriteria1
        
        ''' <summary>
        ''' XmlElementAttribute gives the result element a name that differs from the field name, so
        ''' the wire element is that phrase plus Result while code uses the field name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("Volume Bonus Dealer list with criteriaResult")>  _
        Public VolumeBonusDealerlistwithcriteriaResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the returned DataSet reference.
        ''' </summary>
        Public Sub New(ByVal VolumeBonusDealerlistwithcriteriaResult As System.Data.DataSet)
            MyBase.New
            Me.VolumeBonusDealerlistwithcriteriaResult = VolumeBonusDealerlistwithcriteriaResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the volume bonus dealer details list. It has the same seven members, types and
    ''' Order values as VolumeBonusDealerlistwithcriteria; only the wrapper name differs, and that
    ''' name is what selects the operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Volume Bonus Dealer Details list with criteria", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class VolumeBonusDealerDetailslistwithcriteria
        
        ''' <summary>
        ''' Year and month pass through unchecked, as in the list request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public Year As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public month As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public DealerCategoryID As Integer
        
        ''' <summary>
        ''' DealerIDs and NetworkIDs are free Strings whose format is left to the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public DealerIDs As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public AccountManagerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public NetworkIDs As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same parameter order as the list request's constructor, so the same values can be passed
        ''' to either class.
        ''' </summary>
        Public Sub New(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal AccountManagerID As Integer, ByVal NetworkIDs As String)
            MyBase.New
            Me.Year = Year
            Me.month = month
            Me.strDealerCode = strDealerCode
            Me.DealerCategoryID = DealerCategoryID
            Me.DealerIDs = DealerIDs
            Me.AccountManagerID = AccountManagerID
            Me.NetworkIDs = NetworkIDs
        End Sub
    End Class
End Namespace
