Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace ws
    
    ''' <summary>
    ''' Wrapped contract: every body member below is written inside a single SaleOrderRetailSaveByte
    ''' element in the wsMain namespace. The service matches the operation on that element name and
    ''' namespace, so changing either one breaks the call. DebuggerStepThrough makes the debugger
    ''' step over this class's members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderRetailSaveByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderRetailSaveByteRequest
        
        '''<summary>
        'bytChanges is a byte array containing the changes to the database in Dataset format
        'An argument list in array format, the data contains several arguments, each representing a "PARAM"
        '</summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public bytChanges() As Byte
        
        '''<summary>
        'bytInvoiceChanges is a byte array containing the InvoiceChanges to the database in Dataset format
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public bytInvoiceChanges() As Byte
        
        '''<summary>
        'bIsLayawaySale is used to check this current sale is a normal sale or a layaway sale.
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public bIsLayawaySale As Boolean
        
        '''<summary>
        'if when ContactReturnsScreen loading time Sale Order's dept line related product details have Serial Numbers mapped, then 
        '"bIsSaleReturn" set to True and need to save that new Serial Numbers if replace. Also need to update IsInStock = 1 to Old serial
        'Numbers. This change is applicable for both Retail and NonRetail.
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public bIsSaleReturn As Boolean
        
        '''<summary>
        'login employee site ID
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public iLoginSiteID As Integer
        
        '''<summary>
        'login employee ID
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public iLoginEmployeeID As Integer
        
        ''' <summary>
        ''' Order 6 sits between the login employee (5) and the credit-note flag (7). Renumbering
        ''' any member changes the body layout, and both ends must agree on that layout. Unset, this
        ''' goes as 0, because Integer cannot be Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public iWorkstationID As Integer
        
        '''<summary>
        ''bSettleCreditNoteWithOutstandingCredit if TRUE, then Credit note amount should deduct from Total Invoice Amount at the 
        'time of settle, otherwise credit note should be settle to specific Credit Balance
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public bSettleCreditNoteWithOutstandingCredit As Boolean
        
        '''<summary>
        'iOriginalSaleOrderIDForReturnSale is the sale order ID need to link to the Credit note
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public iOriginalSaleOrderIDForReturnSale As Integer
        
        '''<summary>
        'bCalculateStaffCommission IF TRUE it will calculate staff commission on SO submit and insert to db
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public bCalculateStaffCommission As Boolean
        
        ''' <summary>
        ''' Last body member at Order 10. A member appended with Order 11 leaves every existing
        ''' position unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' The serializer uses this parameterless constructor to build an empty instance when
        ''' reading a message. Until the body is read, fields hold their type defaults: Nothing for
        ''' arrays and strings, 0 for Integer, False for Boolean.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters arrive in the same sequence as Order 0 to 10, so an argument's position
        ''' matches its position in the message body.
        ''' </summary>
        Public Sub New(ByVal bytChanges() As Byte, ByVal bytInvoiceChanges() As Byte, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String)
            MyBase.New
            ' Arrays are reference types, so only the reference is stored here. Changing
            ' bytChanges after construction changes what is sent.
            Me.bytChanges = bytChanges
            Me.bytInvoiceChanges = bytInvoiceChanges
            Me.bIsLayawaySale = bIsLayawaySale
            Me.bIsSaleReturn = bIsSaleReturn
            Me.iLoginSiteID = iLoginSiteID
            Me.iLoginEmployeeID = iLoginEmployeeID
            Me.iWorkstationID = iWorkstationID
            Me.bSettleCreditNoteWithOutstandingCredit = bSettleCreditNoteWithOutstandingCredit
            Me.iOriginalSaleOrderIDForReturnSale = iOriginalSaleOrderIDForReturnSale
            Me.bCalculateStaffCommission = bCalculateStaffCommission
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' The response wrapper name is the request wrapper name plus "Response". The result is read
    ''' only from inside that element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderRetailSaveByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderRetailSaveByteResponse
        
        '''<summary>
        'SaleOrderRetailSaveByteResult is a dataset containing the changes after updating in database
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SaleOrderRetailSaveByteResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' A Nothing argument is stored as Nothing; no empty DataSet is put in its place.
        ''' </summary>
        Public Sub New(ByVal SaleOrderRetailSaveByteResult As System.Data.DataSet)
            MyBase.New
            Me.SaleOrderRetailSaveByteResult = SaleOrderRetailSaveByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This request has no header member, so the login IDs travel only in the body. The search
    ''' requests, by contrast, also send cCalritroAuthentication as a SOAP header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InitDataByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class InitDataByteListRequest
        
        '''<summary>
        'Employee Id is an int. The user will log in the system with user name and password;
        'As a part of validating their account, the account's EmployeeID (and hence SiteId) will be returned
        'If the provided credentials do not pass validation the user will not be allowed access to the system.
        '(Remarks: This method is called while login in.
        'Pls look for any other reference of this method in the project.)
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeID As Integer
        
        '''<summary>
        'Site Id is an int. The user will log in the system with user name and password;
        'As a part of validating their account, the account's EmployeeID (and hence SiteId) will be returned
        'If the provided credentials do not pass validation the user will not be allowed access to the system.
        '(Remarks: This method is called while login in. Pls look for any other reference of this method in the project.)
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SiteID As Integer
        
        ''' <summary>
        ''' Integer cannot be Nothing, so an unset ApplicationId goes as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ApplicationId As Integer
        
        ''' <summary>
        ''' Last body member at Order 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order follows Order 0 to 3.
        ''' </summary>
        Public Sub New(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.EmployeeID = EmployeeID
            Me.SiteID = SiteID
            Me.ApplicationId = ApplicationId
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Login start-up data comes back as one base64 byte array rather than a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InitDataByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class InitDataByteListResponse
        
        '''<summary>
        '[3/20/2010] Convert InitData into Byte()
        'bytData is a byte array containing the data to be returned by the service
        '</summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public InitDataByteListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal InitDataByteListResult() As Byte)
            MyBase.New
            Me.InitDataByteListResult = InitDataByteListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Byte-returning twin of SearchEquipmentPendingConnectionsRequest. The header, the seventeen
    ''' body members and their Order values are the same in both; only the wrapper name and the
    ''' response type differ.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchEquipmentPendingConnectionsByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SearchEquipmentPendingConnectionsByteRequest
        
        '''<summary>
        'CalriTro Authentication Header
        '</summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        '''<summary>
        'Sevice Provider ID Used to filter
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ServiceProviderID As Integer
        
        '''<summary>
        'SearchDateFrom, as a DateTime is being passed to filter records between to given dates by login DETAILS || CONNECTION.dtAppointment
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DateFrom As Date
        
        '''<summary>
        'SearchDateTo, as a DateTime is being passed to filter records between to given dates by login DETAILS || CONNECTION.dtAppointment
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DateTo As Date
        
        '''<summary>
        '[10/17/2010][Connection Reference Number, as a String is being passed to return connection matching with given Connection Reference]
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ConnectionReference As String
        
        '''<summary>
        '[10/17/2010][PhoneNumber, as a String is being passed to return connection matching with given Phone Number]
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public PhoneNumber As String
        
        '''<summary>
        'For IMEI, the passed parameter as a string is compared with the serial string and the relevant records are returned
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public IMEI As String
        
        '''<summary>
        'When int value passed as connection status ID, all records with that connection status will be retrieved
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public ConnectionStatusID As Integer
        
        '''<summary>
        '[11/17/2010][Passed Connection Site ID will be checked with database saved value and matching records will be retrieved]
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public SiteID As Integer
        
        '''<summary>
        '[11/19/2010][True to retrieve all connection regardless status, site, login employee. False only connection that employee has 
        'resposible]
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public AllConnection As Boolean
        
        ''' <summary>
        ''' Order 9. sTarrifName keeps this spelling as the element name, and the other end must use
        ''' the same name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public sTarrifName As String
        
        ''' <summary>
        ''' Order 10. A Nothing note is stored as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public sNote As String
        
        '''<summary>
        ''@dtDisconnecteDateFrom datetime = null
        '''<param name="LogedInEmployeeID">an int is being passed to filter based on the logged in employee details</param>
        '''<param name="bOnlyDespatchedConnection">A boolean flag value is being passed as a parameter to fetch the records based on the
        ''Pending Despatch status.</param>
        '''<return type="Byte()">the result is being sent back as byte array to the UI</return>
        '''</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public dtDisconnecteDateFrom As Date
        
        ''' <summary>
        ''' Date is a value type, so this member cannot be absent. A caller that sets nothing sends
        ''' the default Date value, and the same holds for dtDisconnecteDateFrom at Order 11.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public dtDisconnectedDateTo As Date
        
        ''' <summary>
        ''' The element name is LogedInEmployeeID exactly as spelled. Renaming it changes the
        ''' element the other end reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public LogedInEmployeeID As Integer
        
        ''' <summary>
        ''' Boolean, so an unset flag goes as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public bOnlyDespatchedConnection As Boolean
        
        ''' <summary>
        ''' This contract names the element DealerCode, while the other requests here use
        ''' strDealerCode. These are different element names on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
        Public DealerCode As String
        
        ''' <summary>
        ''' Last body member at Order 16. Unset, it goes as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
        Public NetworkStatusID As Integer
        
        ''' <summary>
        ''' Serializer entry point. cCalritroAuthentication stays Nothing until a header is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' cCalritroAuthentication comes first in this list, but it travels in the SOAP header
        ''' outside the wrapper element, which is why it has no Order. The remaining parameters
        ''' follow Order 0 to 16 in sequence.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal NetworkStatusID As Integer)
            MyBase.New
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
            Me.NetworkStatusID = NetworkStatusID
        End Sub
    End Class
    
    ''' <summary>
    ''' The result travels as base64 text in a text XML message, which takes 4 characters per 3
    ''' bytes. For example, a 30,000-byte result takes 40,000 characters. These classes do not
    ''' decode it; the receiver turns the bytes back into data itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchEquipmentPendingConnectionsByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SearchEquipmentPendingConnectionsByteResponse
        
        '''<summary>
        'Result is being sent back as byte array
        '</summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SearchEquipmentPendingConnectionsByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SearchEquipmentPendingConnectionsByteResult() As Byte)
            MyBase.New
            Me.SearchEquipmentPendingConnectionsByteResult = SearchEquipmentPendingConnectionsByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' DataSet-returning twin of SearchEquipmentPendingConnectionsByteRequest. Field names, header
    ''' and Order values must stay the same in both for the shared client code to fill either.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchEquipmentPendingConnections", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SearchEquipmentPendingConnectionsRequest
        
        '''<summary>
        'CalriTro Authentication Header
        '</summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        '''<summary>
        'Sevice Provider ID Used to filter
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ServiceProviderID As Integer
        
        '''<summary>
        'SearchDateFrom, as a DateTime is being passed to filter records between to given dates by login DETAILS || CONNECTION.dtAppointment
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DateFrom As Date
        
        '''<summary>
        'SearchDateTo, as a DateTime is being passed to filter records between to given dates by login DETAILS || CONNECTION.dtAppointment
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DateTo As Date
        
        '''<summary>
        '[10/17/2010][Connection Reference Number, as a String is being passed to return connection matching with given Connection Reference]
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ConnectionReference As String
        
        '''<summary>
        '[10/17/2010][PhoneNumber, as a String is being passed to return connection matching with given Phone Number]
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public PhoneNumber As String
        
        '''<summary>
        'For IMEI, the passed parameter as a string is compared with the serial string and the relevant records are returned
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public IMEI As String
        
        '''<summary>
        'When int value passed as connection status ID, all records with that connection status will be retrieved
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public ConnectionStatusID As Integer
        
        '''<summary>
        '[11/17/2010][Passed Connection Site ID will be checked with database saved value and matching records will be retrieved]
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public SiteID As Integer
        
        '''<summary>
        '[11/19/2010][True to retrieve all connection regardless status, site, login employee. False only connection that employee has 
        'resposible]
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public AllConnection As Boolean
        
        ''' <summary>
        ''' Order 9, matching the byte variant.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public sTarrifName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public sNote As String
        
        ''' <summary>
        ''' Date value type: an unset value goes as the default Date, never as null.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public dtDisconnecteDateFrom As Date
        
        ''' <summary>
        ''' Pairs with dtDisconnecteDateFrom. Both members always carry a value, even when the
        ''' caller sets only one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public dtDisconnectedDateTo As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public LogedInEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public bOnlyDespatchedConnection As Boolean
        
        ''' <summary>
        ''' Named DealerCode here as well, not strDealerCode.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
        Public DealerCode As String
        
        ''' <summary>
        ''' Order 16, the last body member, as in the byte variant.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
        Public NetworkStatusID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same parameter sequence as the byte variant's constructor, so a call can move between
        ''' the two by changing only the class name.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal LogedInEmployeeID As Integer, ByVal bOnlyDespatchedConnection As Boolean, ByVal DealerCode As String, ByVal NetworkStatusID As Integer)
            MyBase.New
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
            Me.NetworkStatusID = NetworkStatusID
        End Sub
    End Class
    
    ''' <summary>
    ''' The DataSet is written as XML together with its schema, so column types survive the trip.
    ''' The same search through SearchEquipmentPendingConnectionsByte returns plain bytes instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchEquipmentPendingConnectionsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SearchEquipmentPendingConnectionsResponse
        
        '''<summary>
        'Return the search and relevant paging data.
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SearchEquipmentPendingConnectionsResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SearchEquipmentPendingConnectionsResult As System.Data.DataSet)
            MyBase.New
            Me.SearchEquipmentPendingConnectionsResult = SearchEquipmentPendingConnectionsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' No template ID is sent here; the save result returns the new one. Order 0 is sTemplateName,
    ''' where in UpdateMailMergeDocumentRequest Order 0 is iTemplateId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveMailMergeDocument", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaveMailMergeDocumentRequest
        
        '''<summary>
        'Used to capture Template Name
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public sTemplateName As String
        
        '''<summary>
        'Used to capture Description
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sDescription As String
        
        '''<summary>
        ''Used to store Template Document. This parameter data type is Array. 
        'This will be stored in the UI as byte array and this array will be passed to the web service
        '</summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public bDocument() As Byte
        
        '''<summary>
        'Used to capture Document Length
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iDocLength As Integer
        
        '''<summary>
        'Used to capture current mailmerge type for saving the list of templates
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public intMailMergeTypeID As Integer
        
        '''<summary>
        'Used to capture current channel ID for saving the list of templates
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public intChannelID As Integer
        
        '''<summary>
        'Used to capture current customer type ID for saving the list of templates
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public intCustomerTypeID As Integer
        
        ''' <summary>
        ''' Last body member at Order 7, after the three type and channel IDs.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 to 7.
        ''' </summary>
        Public Sub New(ByVal sTemplateName As String, ByVal sDescription As String, ByVal bDocument() As Byte, ByVal iDocLength As Integer, ByVal intMailMergeTypeID As Integer, ByVal intChannelID As Integer, ByVal intCustomerTypeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.sTemplateName = sTemplateName
            Me.sDescription = sDescription
            ' bDocument is stored by reference. Changing the array before the call changes the
            ' document sent.
            Me.bDocument = bDocument
            ' iDocLength is carried separately from bDocument, and nothing in this class derives
            ' one from the other.
            Me.iDocLength = iDocLength
            Me.intMailMergeTypeID = intMailMergeTypeID
            Me.intChannelID = intChannelID
            Me.intCustomerTypeID = intCustomerTypeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveMailMergeDocumentResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaveMailMergeDocumentResponse
        
        '''<summary>
        'SaveMailMergeDocumentResult is having two values either 1 = save and 0 = not save.
        'Returns the identitySeed() if record inserted successfully and -1 if there is any error occured.
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SaveMailMergeDocumentResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaveMailMergeDocumentResult As Integer)
            MyBase.New
            Me.SaveMailMergeDocumentResult = SaveMailMergeDocumentResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This pair carries no EditorBrowsable attribute, unlike the other contracts here, so it shows
    ''' in IntelliSense by default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTemplateDocument", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GetTemplateDocumentRequest
        
        '''<summary>
        'Used to capture Template ID
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iTemplateId As Integer
        
        '''<summary>
        'Store the template document in byte format
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public biteArray() As Byte
        
        ''' <summary>
        ''' Order 2, after the template ID and the byte array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' biteArray may be Nothing here; it is stored as given.
        ''' </summary>
        Public Sub New(ByVal iTemplateId As Integer, ByVal biteArray() As Byte, ByVal strDealerCode As String)
            MyBase.New
            Me.iTemplateId = iTemplateId
            Me.biteArray = biteArray
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' No EditorBrowsable attribute here either, so this class also shows in IntelliSense.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetTemplateDocumentResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GetTemplateDocumentResponse
        
        '''<summary>
        'return the retrieved template document
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public GetTemplateDocumentResult As System.Data.DataSet
        
        ''' <summary>
        ''' biteArray appears in the request and in this response under the same name, at Order 1 in
        ''' both. The service can therefore send back an array in place of the one it was given, the
        ''' way a ByRef parameter returns a value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public biteArray() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the DataSet first and the array second, in Order 0 and 1.
        ''' </summary>
        Public Sub New(ByVal GetTemplateDocumentResult As System.Data.DataSet, ByVal biteArray() As Byte)
            MyBase.New
            Me.GetTemplateDocumentResult = GetTemplateDocumentResult
            Me.biteArray = biteArray
        End Sub
    End Class
    
    ''' <summary>
    ''' iTemplateId takes Order 0 here, so each shared member sits one position later than in
    ''' SaveMailMergeDocumentRequest. For example, sTemplateName is Order 0 there and Order 1 here.
    ''' This request also carries no channel or customer type ID.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateMailMergeDocument", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class UpdateMailMergeDocumentRequest
        
        '''<summary>
        'Used to capture the selected template ID as a integer
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iTemplateId As Integer
        
        '''<summary>
        'Used to capture Template Name
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sTemplateName As String
        
        '''<summary>
        'Used to capture Description
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public sDescription As String
        
        '''<summary>
        ''Used to store Template Document. This parameter data type is Array. 
        'This will be stored in the UI as byte array and this array will be passed to the web service
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public bDocument() As Byte
        
        '''<summary>
        'Used to capture Document Length
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public iDocLength As Integer
        
        ''' <summary>
        ''' Order 5 here against Order 4 in SaveMailMergeDocumentRequest, because iTemplateId comes
        ''' first in this contract.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public intMailMergeTypeID As Integer
        
        ''' <summary>
        ''' Last body member at Order 6.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 to 6.
        ''' </summary>
        Public Sub New(ByVal iTemplateId As Integer, ByVal sTemplateName As String, ByVal sDescription As String, ByVal bDocument() As Byte, ByVal iDocLength As Integer, ByVal intMailMergeTypeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iTemplateId = iTemplateId
            Me.sTemplateName = sTemplateName
            Me.sDescription = sDescription
            ' Stored by reference, as in the save request.
            Me.bDocument = bDocument
            Me.iDocLength = iDocLength
            Me.intMailMergeTypeID = intMailMergeTypeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Same Integer-only shape as SaveMailMergeDocumentResponse, but a different wrapper name, so
    ''' the two cannot be read in place of each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateMailMergeDocumentResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class UpdateMailMergeDocumentResponse
        
        '''<summary>
        'SaveMailMergeDocumentResult is having two values either 1 = save and 0 = not save.
        'A integer is being sent from the Data Layer (DL). 
        'Returns 1 with the data capturing succesful and 0 if there is any error occured.
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public UpdateMailMergeDocumentResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UpdateMailMergeDocumentResult As Integer)
            MyBase.New
            Me.UpdateMailMergeDocumentResult = UpdateMailMergeDocumentResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped as ListCallsWithOutAudiosByte. The call list comes back as bytes, not as a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ListCallsWithOutAudiosByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ListCallsWithOutAudiosByteRequest
        
        '''<summary>
        'For Client Site Employee Roaster
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iSiteID As Integer
        
        '''<summary>
        'Loged-in EmployeeID
        '</summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iLogedInEmployeeID As Integer
        
        ''' <summary>
        ''' strDealerCode sits at Order 2, between the employee ID and the dates. The date range
        ''' follows it in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Date is a value type; an unset start date goes as the default Date value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public dtFromDate As Date
        
        ''' <summary>
        ''' Same rule as dtFromDate; both ends of the range always carry a value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public dtToDate As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 to 4, with the dealer code before the two dates.
        ''' </summary>
        Public Sub New(ByVal iSiteID As Integer, ByVal iLogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal dtFromDate As Date, ByVal dtToDate As Date)
            MyBase.New
            Me.iSiteID = iSiteID
            Me.iLogedInEmployeeID = iLogedInEmployeeID
            Me.strDealerCode = strDealerCode
            Me.dtFromDate = dtFromDate
            Me.dtToDate = dtToDate
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ListCallsWithOutAudiosByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ListCallsWithOutAudiosByteResponse
        
        '''<summary>
        'Result as an Byte
        '</summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ListCallsWithOutAudiosByteResult() As Byte
        
        ''' <summary>
        ''' Serializer entry point. The result stays Nothing until the body is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ListCallsWithOutAudiosByteResult() As Byte)
            MyBase.New
            Me.ListCallsWithOutAudiosByteResult = ListCallsWithOutAudiosByteResult
        End Sub
    End Class
    
End Namespace
