' Describes the request and reply messages for a set of SOAP operations through
' System.ServiceModel message contracts. Each operation has a request class whose MessageContract
' wrapper name is the operation name, and a reply class whose wrapper name adds Response. Both
' classes use one shared namespace and are wrapped, so body members sit inside that single element
' in their Order sequence. A caller fills a request through its fields or its full constructor;
' the request is serialized with any MessageHeader member placed in the SOAP header, and the reply
' is read back into the class whose wrapper name matches. Replies carry either a DataSet or a byte
' array sent as base64 text, the login reply also returns four scalar values, and no class does
' more than store values in fields.
Option Strict On
Option Explicit On


''' <summary>
''' DebuggerStepThrough makes the debugger step over these constructors and field assignments. A
''' breakpoint is needed inside them to stop there.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SearchConnectionsWithNetworkTrasactionID", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SearchConnectionsWithNetworkTrasactionID
    
    ''' <summary>
    ''' This member travels as a SOAP header, not inside the wrapped body. That is why it has no
    ''' Order and takes no part in the body numbering below.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' Order fixes the position of each body element in the wrapper. Here the numbers run
    ''' without gaps from 0 to 16. Inserting a member or renumbering one changes the sequence
    ''' the service reads, even if every name stays the same.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ServiceProviderID As Integer
    
    ''' <summary>
    ''' Date is a value type, so this element is written even when the caller never sets it. An
    ''' object made with the parameterless constructor sends Date.MinValue here rather than leaving
    ''' the date out.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public DateFrom As Date
    
    ''' <summary>
    ''' DateTo sits directly after DateFrom at Order 2. Nothing in this class checks that DateFrom
    ''' is not later than DateTo, so a reversed range is sent exactly as given.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DateTo As Date
    
    ''' <summary>
    ''' String members start as Nothing, not as an empty string, when the parameterless constructor
    ''' is used. The two values are distinct and reach the serializer as they are.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ConnectionReference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public PhoneNumber As String
    
    ''' <summary>
    ''' Held and sent as text, so leading zeros survive. Nothing here checks its length or that it
    ''' holds only digits.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public IMEI As String
    
    ''' <summary>
    ''' Integer members cannot be Nothing. An ID that is never set goes out as 0, so 0 is what the
    ''' service receives for every unset ID in this request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public ConnectionStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public SiteID As Integer
    
    ''' <summary>
    ''' Boolean members default to False and are always serialized, so an unset flag and one set to
    ''' False look the same in the message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public AllConnection As Boolean
    
    ''' <summary>
    ''' Sent as free text with no trimming or change of case, so the exact string given is what goes
    ''' out.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public sTarrifName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public sNote As String
    
    ''' <summary>
    ''' This second date pair, Order 11 and 12, behaves like DateFrom and DateTo. Both are value
    ''' types, default to Date.MinValue and are sent whether set or not.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public dtDisconnecteDateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public dtDisconnectedDateTo As Date
    
    ''' <summary>
    ''' The field name is also the element name, so renaming this field, or any body member here,
    ''' renames the element the service receives.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public LogedInEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public bOnlyDespatchedConnection As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public DealerCode As String
    
    ''' <summary>
    ''' Order 16 is the highest in this contract, so this flag is the last body element inside the
    ''' wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public IsNetworkIntegTransaction As Boolean
    
    ''' <summary>
    ''' Leaves the header member Nothing and every body member at its type default: 0, False,
    ''' Date.MinValue or Nothing. The caller then sets the fields one by one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow the body Order from 0 to 16, with the header value first. Several
    ''' neighbours share a type, such as DateFrom and DateTo, the two disconnect dates, or the
    ''' Integer IDs. Swapping two of them still compiles and sends the wrong values, so named
    ''' arguments are the surer way to call this.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal IsNetworkIntegTransaction As Boolean)
        ' Each parameter has the same name as a field and hides it inside this constructor. The
        ' Me. prefix is what makes each line write the field; without it, the value would only be
        ' assigned back to the parameter.
        MyBase.New
        ' The header argument is stored as given, with no check for Nothing, in the same way as
        ' the body values that follow.
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.ServiceProviderID = ServiceProviderID
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.ConnectionReference = ConnectionReference
        Me.PhoneNumber = PhoneNumber
        Me.IMEI = IMEI
        Me.ConnectionStatusID = ConnectionStatusID
        Me.SiteID = SiteID
        Me.AllConnection = AllConnection
        Me.sTarrifName = sTarrifName
        Me.sNote = sNote
        Me.dtDisconnecteDateFrom = dtDisconnecteDateFrom
        Me.dtDisconnectedDateTo = dtDisconnectedDateTo
        Me.LogedInEmployeeID = LogedInEmployeeID
        Me.bOnlyDespatchedConnection = bOnlyDespatchedConnection
        Me.DealerCode = DealerCode
        Me.IsNetworkIntegTransaction = IsNetworkIntegTransaction
    End Sub
End Class

''' <summary>
''' Reply for SearchConnectionsWithNetworkTrasactionID. The class name ends in 1, but matching uses
''' the wrapper name in the attribute, so this class reads the
''' SearchConnectionsWithNetworkTrasactionIDResponse element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SearchConnectionsWithNetworkTrasactionIDResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SearchConnectionsWithNetworkTrasactionID1
    
    ''' <summary>
    ''' The DataSet is rebuilt from the XML in the response body. If that element is absent, the
    ''' field stays Nothing, so callers must check it before reading tables.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SearchConnectionsWithNetworkTrasactionIDResult As System.Data.DataSet
    
    ''' <summary>
    ''' The serializer needs a public parameterless constructor so it can create the instance
    ''' before filling the fields. Removing this constructor stops responses from being read.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Builds a reply directly, for example in a test. The DataSet is stored by reference, so later
    ''' changes to that DataSet show through this field.
    ''' </summary>
    Public Sub New(ByVal SearchConnectionsWithNetworkTrasactionIDResult As System.Data.DataSet)
        MyBase.New
        Me.SearchConnectionsWithNetworkTrasactionIDResult = SearchConnectionsWithNetworkTrasactionIDResult
    End Sub
End Class

''' <summary>
''' Request for GetReferenceData, with an Integer array and a dealer code in the body and no header.
''' Its reply class is GetReferenceData1, paired through the GetReferenceDataResponse wrapper name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetReferenceData", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class GetReferenceData
    
    ''' <summary>
    ''' The whole array is one body member at Order 0. No length limit or value check applies here,
    ''' so an array of any size goes to the serializer as it stands.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DataType() As Integer
    
    ''' <summary>
    ''' strDealerCode is the element name for this operation. Other requests here use DealerCode or
    ''' dealerCode, and each spelling is a separate element name that must match its own operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DataType() As Integer, ByVal strDealerCode As String)
        MyBase.New
        ' The array is held by reference here too. An empty array and Nothing are distinct
        ' values on the client, and each is passed on to the serializer exactly as given.
        Me.DataType = DataType
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for GetReferenceData, selected by the GetReferenceDataResponse wrapper name rather than by
''' the class name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetReferenceDataResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class GetReferenceData1
    
    ''' <summary>
    ''' The XmlElementAttribute gives the element name GetReferenceDataResult explicitly. The other
    ''' DataSet results in this file carry no such attribute.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetReferenceDataResult")>  _
    Public GetReferenceDataResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the DataSet as given; a Nothing argument leaves the result Nothing.
    ''' </summary>
    Public Sub New(ByVal GetReferenceDataResult As System.Data.DataSet)
        MyBase.New
        Me.GetReferenceDataResult = GetReferenceDataResult
    End Sub
End Class

''' <summary>
''' Request for SaleHandsetTariffMatrixByteListWithGP: seven Integer IDs, a display flag, two
''' strings and a commission flag, all in the body. The reply is a single byte array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleHandsetTariffMatrixByteListWithGP", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleHandsetTariffMatrixByteListWithGPRequest
    
    ''' <summary>
    ''' Every ID here is a plain Integer with no range check, so negative values and 0 are sent as
    ''' given.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CountryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public NetworkID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ServiceProviderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public ConnectionTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public BusinessTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public ManufactureID As Integer
    
    ''' <summary>
    ''' bDisplayGP is the first member that is not an Integer, at Order 7. It defaults to False when
    ''' the parameterless constructor is used.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public bDisplayGP As Boolean
    
    ''' <summary>
    ''' The currency symbol is plain text and is not checked, so a value of several characters, or
    ''' Nothing, is sent as given.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public sCurrencySymbol As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public bAllowNonSaleStaffCommission As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The first seven parameters, CountryID to ManufactureID, are all Integer and in body
    ''' order. Any two can be swapped without a compile error and still be sent, so named
    ''' arguments help here.
    ''' </summary>
    Public Sub New(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean)
        ' Assignments follow parameter order, which is also body order. The Me. prefix writes the
        ' field that the same-named parameter hides.
        MyBase.New
        Me.CountryID = CountryID
        Me.SiteID = SiteID
        Me.NetworkID = NetworkID
        Me.ServiceProviderID = ServiceProviderID
        Me.ConnectionTypeID = ConnectionTypeID
        Me.BusinessTypeID = BusinessTypeID
        Me.ManufactureID = ManufactureID
        Me.bDisplayGP = bDisplayGP
        Me.sCurrencySymbol = sCurrencySymbol
        Me.strDealerCode = strDealerCode
        Me.bAllowNonSaleStaffCommission = bAllowNonSaleStaffCommission
    End Sub
End Class

''' <summary>
''' Reply for SaleHandsetTariffMatrixByteListWithGP, holding only the byte result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleHandsetTariffMatrixByteListWithGPResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleHandsetTariffMatrixByteListWithGPResponse
    
    ''' <summary>
    ''' DataType base64Binary has XmlSerializer write the bytes as one base64 text element and
    ''' decode them on read. Base64 turns every 3 bytes into 4 characters, so a 300000 byte result
    ''' travels as 400000 characters, about a third larger than the raw data.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleHandsetTariffMatrixByteListWithGPResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaleHandsetTariffMatrixByteListWithGPResult() As Byte)
        ' The returned array is assigned by reference. Code that changes its contents changes
        ' the only copy held by this response.
        MyBase.New
        Me.SaleHandsetTariffMatrixByteListWithGPResult = SaleHandsetTariffMatrixByteListWithGPResult
    End Sub
End Class

''' <summary>
''' Request for ImportAndSaveANSFile: a supplier ID, a byte array and a dealer code, answered by a
''' DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ImportAndSaveANSFile", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ImportAndSaveANSFileRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public supplierID As Integer
    
    ''' <summary>
    ''' The bytes travel inline as base64 inside the body, so the message grows with the data. A
    ''' 1200 byte array, for example, becomes 1600 characters before any XML around it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public data() As Byte
    
    ''' <summary>
    ''' dealerCode starts with a lowercase d here, unlike DealerCode and strDealerCode in other
    ''' requests. The case of the first letter is part of the element name, so this spelling belongs
    ''' to this operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public dealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal supplierID As Integer, ByVal data() As Byte, ByVal dealerCode As String)
        MyBase.New
        Me.supplierID = supplierID
        ' The caller's array is stored by reference, not copied. Changing its elements after
        ' construction and before the call changes what is sent.
        Me.data = data
        Me.dealerCode = dealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ImportAndSaveANSFileResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ImportAndSaveANSFileResponse
    
    ''' <summary>
    ''' There is no XmlElementAttribute here, so the element name comes from the field name
    ''' ImportAndSaveANSFileResult, and renaming the field changes the element the reply must
    ''' contain.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ImportAndSaveANSFileResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ImportAndSaveANSFileResult As System.Data.DataSet)
        MyBase.New
        Me.ImportAndSaveANSFileResult = ImportAndSaveANSFileResult
    End Sub
End Class

''' <summary>
''' Unlike most contracts in this file, this request and its reply carry no EditorBrowsable
''' attribute, so they are not marked Advanced for editor member lists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeLoginWithLocking", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class EmployeeLoginWithLockingRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public username As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public password As String
    
    ''' <summary>
    ''' employeeID goes out at Order 2 here but comes back at Order 1 in the reply, so the same name
    ''' sits at a different position in each message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public employeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ApplicationID As Integer
    
    ''' <summary>
    ''' MACAddress, PublicIP and InternalIP are free text. Nothing in this class checks their format
    ''' before they are sent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public MACAddress As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public PublicIP As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public InternalIP As String
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public SiteID As Integer
    
    ''' <summary>
    ''' employeeID, IsAccountLocked, serviceTimeOut and profileID are sent in this request and
    ''' also come back in the response under the same names. The response holds its own copies;
    ''' nothing writes the returned values into this request object, so read them from the
    ''' response.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public IsAccountLocked As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' No unit is stated for serviceTimeOut in this class. The request sends 0 unless the caller
    ''' sets it, and the reply carries its own value at Order 3.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public serviceTimeOut As Integer
    
    ''' <summary>
    ''' profileID closes the body at Order 11. In the reply it is the last member, at Order 4.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public profileID As Integer
    
    ''' <summary>
    ''' Every value member starts at its default. A login sent without setting employeeID,
    ''' IsAccountLocked, serviceTimeOut and profileID therefore carries 0, False, 0 and 0 for them.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The twelve parameters follow body order 0 to 11. Username and password are both String,
    ''' as are the three address values, so swapping any of them still compiles; named arguments
    ''' make the mapping explicit.
    ''' </summary>
    Public Sub New(ByVal username As String, ByVal password As String, ByVal employeeID As Integer, ByVal ApplicationID As Integer, ByVal MACAddress As String, ByVal PublicIP As String, ByVal InternalIP As String, ByVal SiteID As Integer, ByVal IsAccountLocked As Boolean, ByVal strDealerCode As String, ByVal serviceTimeOut As Integer, ByVal profileID As Integer)
        MyBase.New
        Me.username = username
        Me.password = password
        Me.employeeID = employeeID
        Me.ApplicationID = ApplicationID
        Me.MACAddress = MACAddress
        Me.PublicIP = PublicIP
        Me.InternalIP = InternalIP
        Me.SiteID = SiteID
        Me.IsAccountLocked = IsAccountLocked
        Me.strDealerCode = strDealerCode
        Me.serviceTimeOut = serviceTimeOut
        Me.profileID = profileID
    End Sub
End Class

''' <summary>
''' Reply for EmployeeLoginWithLocking: a byte result at Order 0, followed by four values at Order 1
''' to 4, all inside the EmployeeLoginWithLockingResponse wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeLoginWithLockingResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class EmployeeLoginWithLockingResponse
    
    ''' <summary>
    ''' The result is written as base64 text. A 3 byte value, for example, arrives as 4 characters
    ''' and is decoded back to 3 bytes when the reply is read.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public EmployeeLoginWithLockingResult() As Byte
    
    ''' <summary>
    ''' Being value types, these four members can never be Nothing. A reply object holds 0 or False
    ''' in any of them that the message did not fill.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public employeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public IsAccountLocked As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public serviceTimeOut As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public profileID As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter order matches the response body order. Building this class by hand, for
    ''' example in a test, needs the byte result first, then the four values.
    ''' </summary>
    Public Sub New(ByVal EmployeeLoginWithLockingResult() As Byte, ByVal employeeID As Integer, ByVal IsAccountLocked As Boolean, ByVal serviceTimeOut As Integer, ByVal profileID As Integer)
        MyBase.New
        Me.EmployeeLoginWithLockingResult = EmployeeLoginWithLockingResult
        Me.employeeID = employeeID
        Me.IsAccountLocked = IsAccountLocked
        Me.serviceTimeOut = serviceTimeOut
        Me.profileID = profileID
    End Sub
End Class

''' <summary>
''' Request for InitDataByteListOptimized: three Integer values, a dealer code and a MAC address,
''' answered by one byte array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InitDataByteListOptimized", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class InitDataByteListOptimizedRequest
    
    ''' <summary>
    ''' EmployeeID starts with a capital E here, while the login messages use employeeID. Each field
    ''' name is also its element name, so the two are separate elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer
    
    ''' <summary>
    ''' This element is ApplicationId with a lowercase d, while the login request uses
    ''' ApplicationID. XML names are case-sensitive, so each spelling must stay as it is for its
    ''' own operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ApplicationId As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' The MAC address field is named strMACAddress here but MACAddress in the login request.
    ''' The two are separate elements on different operations and are not interchangeable.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public strMACAddress As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow body order 0 to 4. The first three are all Integer, so passing SiteID
    ''' where EmployeeID belongs compiles and is sent without any error here.
    ''' </summary>
    Public Sub New(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String, ByVal strMACAddress As String)
        MyBase.New
        Me.EmployeeID = EmployeeID
        Me.SiteID = SiteID
        Me.ApplicationId = ApplicationId
        Me.strDealerCode = strDealerCode
        Me.strMACAddress = strMACAddress
    End Sub
End Class

''' <summary>
''' Reply for InitDataByteListOptimized, holding only the base64 byte result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InitDataByteListOptimizedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class InitDataByteListOptimizedResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public InitDataByteListOptimizedResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal InitDataByteListOptimizedResult() As Byte)
        MyBase.New
        Me.InitDataByteListOptimizedResult = InitDataByteListOptimizedResult
    End Sub
End Class

''' <summary>
''' Request for CustomerListForSaleWithAddressList, with an authentication header and three body
''' members, answered by a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForSaleWithAddressList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerListForSaleWithAddressListRequest
    
    ''' <summary>
    ''' The authentication value goes as a header here as well. In this file only this request
    ''' and SearchConnectionsWithNetworkTrasactionID carry a cCalritroAuthentication header;
    ''' every other contract sends its values in the body alone.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' CustomerID has no prefix here, while the two data-load requests below send iCustomerID. The
    ''' element names differ and are not interchangeable.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerID As Integer
    
    ''' <summary>
    ''' This is a Boolean, so it goes out as False unless set; the request has no way to leave this
    ''' flag unspecified.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public bCheckCreditTerms As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The header value comes first, then CustomerID, bCheckCreditTerms and DealerCode in body
    ''' order 0 to 2. A Nothing header argument is stored as given; no check is made here.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.CustomerID = CustomerID
        Me.bCheckCreditTerms = bCheckCreditTerms
        Me.DealerCode = DealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForSaleWithAddressListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerListForSaleWithAddressListResponse
    
    ''' <summary>
    ''' There is no explicit element name, so the field name
    ''' CustomerListForSaleWithAddressListResult is the element the reply must hold for this DataSet
    ''' to be filled.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CustomerListForSaleWithAddressListResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerListForSaleWithAddressListResult As System.Data.DataSet)
        MyBase.New
        Me.CustomerListForSaleWithAddressListResult = CustomerListForSaleWithAddressListResult
    End Sub
End Class

''' <summary>
''' Request for CustomerProofNOtherDataLoad. It has the same three members, names and order as
''' CustomerB2BOtherDataLoadRequest, so only the wrapper name tells the two operations apart.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerProofNOtherDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerProofNOtherDataLoadRequest
    
    ''' <summary>
    ''' iCustomerID and iEmployeeID are both Integer, at Order 0 and 1. Swapping them still compiles
    ''' and sends each ID in the other's element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iCustomerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.iCustomerID = iCustomerID
        Me.iEmployeeID = iEmployeeID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply for CustomerProofNOtherDataLoad, holding only the base64 byte result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerProofNOtherDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerProofNOtherDataLoadResponse
    
    ''' <summary>
    ''' This reply has the same shape as the CustomerB2BOtherDataLoad reply. The wrapper name and
    ''' this element name are what keep the two apart.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public CustomerProofNOtherDataLoadResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerProofNOtherDataLoadResult() As Byte)
        MyBase.New
        Me.CustomerProofNOtherDataLoadResult = CustomerProofNOtherDataLoadResult
    End Sub
End Class

''' <summary>
''' Request for CustomerB2BOtherDataLoad. Its members match CustomerProofNOtherDataLoadRequest, so
''' moving a call from one operation to the other means changing the class, not the values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BOtherDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerB2BOtherDataLoadRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iCustomerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iEmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.iCustomerID = iCustomerID
        Me.iEmployeeID = iEmployeeID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BOtherDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CustomerB2BOtherDataLoadResponse
    
    ''' <summary>
    ''' The bytes are decoded from base64 when the reply is read. A 400 character element with no
    ''' padding yields 300 bytes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public CustomerB2BOtherDataLoadResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CustomerB2BOtherDataLoadResult() As Byte)
        MyBase.New
        Me.CustomerB2BOtherDataLoadResult = CustomerB2BOtherDataLoadResult
    End Sub
End Class

''' <summary>
''' Request for InventoryByteListByProducts: a site ID, a list of product IDs held in one string,
''' and a dealer code, answered by one byte array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InventoryByteListByProducts", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class InventoryByteListByProductsRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SiteID As Integer
    
    ''' <summary>
    ''' All product IDs travel as one string element, not as an array or repeated element. The
    ''' serializer therefore checks nothing about their format; whatever text is given is sent
    ''' as is.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strProductIDs As String
    
    ''' <summary>
    ''' DealerCode is the element name here. The same value is named strDealerCode or dealerCode in
    ''' other requests, and each operation expects its own spelling.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow body order. strProductIDs and DealerCode are both String, so swapping them
    ''' compiles and sends each text in the other's element.
    ''' </summary>
    Public Sub New(ByVal SiteID As Integer, ByVal strProductIDs As String, ByVal DealerCode As String)
        MyBase.New
        Me.SiteID = SiteID
        Me.strProductIDs = strProductIDs
        Me.DealerCode = DealerCode
    End Sub
End Class

''' <summary>
''' Reply for InventoryByteListByProducts, the last operation pair in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InventoryByteListByProductsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class InventoryByteListByProductsResponse
    
    ''' <summary>
    ''' Written as base64 like the other byte results here. A Nothing array and an empty one are
    ''' different values on the client side.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public InventoryByteListByProductsResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array as given, with no copy and no length check.
    ''' </summary>
    Public Sub New(ByVal InventoryByteListByProductsResult() As Byte)
        MyBase.New
        Me.InventoryByteListByProductsResult = InventoryByteListByProductsResult
    End Sub
End Class
