' Defines paired request and response message contracts for a SOAP service, covering a product
' search and a set of employee and dealer-manager lookups. Each request class holds one
' operation's parameters as public fields marked as ordered body members. Every employee request
' also carries a ws.cCalritroAuthentication value as a message header. Each response class holds
' one result: a DataSet, or a byte array for the product search. Callers fill a request through
' its all-argument constructor or field by field after the parameterless one, and the serializer
' writes the body inside a wrapper element named by WrapperName. The classes hold no logic and
' share no state; the Order values fix the element sequence on the wire.
Option Strict Off
Option Explicit On


Namespace ws
    
    ''' <summary>
    ''' This is the request for the ProductSearchChannelByConnectionTypeByte operation. Because
    ''' IsWrapped is true, its 38 body members are written as children of a single wrapper element
    ''' that takes the WrapperName and the shared service namespace. It declares no header member,
    ''' so unlike the employee requests below it sends no cCalritroAuthentication value.
    ''' DebuggerStepThrough makes the debugger step over its constructors. EditorBrowsable Advanced
    ''' hides the type from default IntelliSense listings. Every class in this file carries the same
    ''' three attributes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchChannelByConnectionTypeByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductSearchChannelByConnectionTypeByteRequest
        
        ''' <summary>
        ''' Order values 0 through 37 fix the sequence of child elements inside the wrapper.
        ''' Renumbering or reordering existing members changes the XML the service receives, so a
        ''' new member has to take the next free Order and leave the existing numbers alone.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public sName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sProductCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public sManufacturer As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iSupplierID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public sAccCode As String
        
        ''' <summary>
        ''' bActive is declared Integer here, not Boolean as in GetEmployeeListRequest, so it goes
        ''' on the wire as a number. The two members of that name therefore do not take the same
        ''' kind of value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public bActive As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public iProductClassID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public iProductCategoryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public sBarcode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public sDescription As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public iDepartmentID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public sAttribute As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public iCountryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public iProductHandsetID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
        Public iProductTariffID As Integer
        
        ''' <summary>
        ''' SearchType holds 0 when the parameterless constructor is used and the field is never
        ''' assigned, the same as the other Integer members. This class does no range checking, so
        ''' any Integer value is passed to the serializer as is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
        Public SearchType As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
        Public StockSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
        Public ConnectionDuration As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
        Public ManufacturerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=21)>  _
        Public NetworkID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=22)>  _
        Public ServiceProviderID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=23)>  _
        Public ProductID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=24)>  _
        Public PriceTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=25)>  _
        Public ConnectionDefinitionID As Integer
        
        ''' <summary>
        ''' IsSharerTariff and IsPurchasedByCustomer are the only Boolean members in this request.
        ''' Both are False unless set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=26)>  _
        Public IsSharerTariff As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=27)>  _
        Public TariffType As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=28)>  _
        Public CustomerID As Integer
        
        ''' <summary>
        ''' TrackableNumber and the other String members stay Nothing unless assigned. No trimming,
        ''' length or format check is applied, so the assigned string reaches the serializer
        ''' unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=29)>  _
        Public TrackableNumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=30)>  _
        Public BusinessTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=31)>  _
        Public FulfillmentSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=32)>  _
        Public IsPurchasedByCustomer As Boolean
        
        ''' <summary>
        ''' DateFrom and DateTo are value-type Date fields, so they cannot be Nothing. If left unset
        ''' they hold Date.MinValue, and that is the value sent. Nothing here checks that DateFrom
        ''' comes before DateTo.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=33)>  _
        Public DateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=34)>  _
        Public DateTo As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=35)>  _
        Public PurchasedCustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=36)>  _
        Public DealerCode As String
        
        ''' <summary>
        ''' ConnectionTypeID is the last body member at Order 37 and the last constructor argument.
        ''' Any member added after it would follow at Order 38.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=37)>  _
        Public ConnectionTypeID As Integer
        
        ''' <summary>
        ''' The parameterless constructor leaves every field at its type default: Nothing for
        ''' strings, 0 for integers, False for Booleans and Date.MinValue for dates. This lets a
        ''' caller or the serializer create an empty message and fill members one at a time.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each of the 38 arguments into the field of the same name. The parameters shadow
        ''' the fields, so the Me. qualifier is what makes each line write the field rather than
        ''' assign a parameter to itself. The arguments run in the same sequence as the Order
        ''' values, so position 16 (SearchType) lines up with Order 16.
        ''' </summary>
        Public Sub New(ByVal sName As String, ByVal sProductCode As String, ByVal sManufacturer As String, ByVal iSupplierID As Integer, ByVal sAccCode As String, ByVal bActive As Integer, ByVal iProductClassID As Integer, ByVal iProductCategoryID As Integer, ByVal sBarcode As String, ByVal sDescription As String, ByVal iDepartmentID As Integer, ByVal sAttribute As String, ByVal iCountryID As Integer, ByVal iSiteID As Integer, ByVal iProductHandsetID As Integer, ByVal iProductTariffID As Integer, ByVal SearchType As Integer, ByVal ChannelID As Integer, ByVal StockSiteID As Integer, ByVal ConnectionDuration As Integer, ByVal ManufacturerID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ProductID As Integer, ByVal PriceTypeID As Integer, ByVal ConnectionDefinitionID As Integer, ByVal IsSharerTariff As Boolean, ByVal TariffType As Integer, ByVal CustomerID As Integer, ByVal TrackableNumber As String, ByVal BusinessTypeID As Integer, ByVal FulfillmentSiteID As Integer, ByVal IsPurchasedByCustomer As Boolean, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal PurchasedCustomerID As Integer, ByVal DealerCode As String, ByVal ConnectionTypeID As Integer)
            MyBase.New
            Me.sName = sName
            Me.sProductCode = sProductCode
            Me.sManufacturer = sManufacturer
            Me.iSupplierID = iSupplierID
            Me.sAccCode = sAccCode
            Me.bActive = bActive
            Me.iProductClassID = iProductClassID
            Me.iProductCategoryID = iProductCategoryID
            Me.sBarcode = sBarcode
            Me.sDescription = sDescription
            Me.iDepartmentID = iDepartmentID
            Me.sAttribute = sAttribute
            Me.iCountryID = iCountryID
            Me.iSiteID = iSiteID
            Me.iProductHandsetID = iProductHandsetID
            Me.iProductTariffID = iProductTariffID
            Me.SearchType = SearchType
            Me.ChannelID = ChannelID
            Me.StockSiteID = StockSiteID
            Me.ConnectionDuration = ConnectionDuration
            Me.ManufacturerID = ManufacturerID
            Me.NetworkID = NetworkID
            Me.ServiceProviderID = ServiceProviderID
            Me.ProductID = ProductID
            Me.PriceTypeID = PriceTypeID
            Me.ConnectionDefinitionID = ConnectionDefinitionID
            Me.IsSharerTariff = IsSharerTariff
            Me.TariffType = TariffType
            Me.CustomerID = CustomerID
            Me.TrackableNumber = TrackableNumber
            Me.BusinessTypeID = BusinessTypeID
            Me.FulfillmentSiteID = FulfillmentSiteID
            Me.IsPurchasedByCustomer = IsPurchasedByCustomer
            Me.DateFrom = DateFrom
            Me.DateTo = DateTo
            Me.PurchasedCustomerID = PurchasedCustomerID
            Me.DealerCode = DealerCode
            Me.ConnectionTypeID = ConnectionTypeID
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the response to the product search. Its single body member is a Byte array, not a
    ''' DataSet, so the result arrives as raw bytes. This class does not parse or interpret them;
    ''' turning them into usable data is left to the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductSearchChannelByConnectionTypeByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductSearchChannelByConnectionTypeByteResponse
        
        ''' <summary>
        ''' The XmlElementAttribute with DataType base64Binary makes the byte array travel as base64
        ''' text inside one element. After the parameterless constructor the field is Nothing until
        ''' something is assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public ProductSearchChannelByConnectionTypeByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Array assignment copies the reference only, so this message and the caller share the
        ''' same array. Later changes to the caller's bytes show through this field.
        ''' </summary>
        Public Sub New(ByVal ProductSearchChannelByConnectionTypeByteResult() As Byte)
            MyBase.New
            Me.ProductSearchChannelByConnectionTypeByteResult = ProductSearchChannelByConnectionTypeByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the request for the EmployeeList operation. The MessageHeaderAttribute on
    ''' cCalritroAuthentication places that value in the SOAP header block, outside the wrapper
    ''' element. strDealerCode is the only body member, at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeeListRequest
        
        ''' <summary>
        ''' Header members take no Order value. The class does not check this field, so a request
        ''' whose authentication object is still Nothing can be built and passed on.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As ws.cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments run header first, then the body members in Order sequence. Every request
        ''' below that has a header follows the same pattern.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As ws.cCalritroAuthentication, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the response to EmployeeList. The result comes back as one System.Data.DataSet body
    ''' member. Which tables and columns it contains is decided by the service, not by this class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeeListResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeListResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the reference to the given DataSet without copying it, so this message and the
        ''' caller see the same tables.
        ''' </summary>
        Public Sub New(ByVal EmployeeListResult As System.Data.DataSet)
            MyBase.New
            Me.EmployeeListResult = EmployeeListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' EmployeeListBySite is the request for the operation of the same name, and
    ''' EmployeeListBySite1 below is its response. The two are told apart by their WrapperName, not
    ''' by a Request or Response suffix on the class name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeListBySite", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeeListBySite
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As ws.cCalritroAuthentication
        
        ''' <summary>
        ''' SiteID comes first here at Order 0, with strDealerCode after it at Order 1. In
        ''' EmployeeListRequest the dealer code is alone at Order 0. Each operation numbers its own
        ''' members independently.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow the same order as the members: header, then SiteID, then
        ''' strDealerCode. Callers passing arguments by position must keep that order.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As ws.cCalritroAuthentication, ByVal SiteID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.SiteID = SiteID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the response to EmployeeListBySite. Its WrapperName ends in Response, and that
    ''' wrapper element is what an incoming reply is read from. The class name differs from the
    ''' request only by the trailing 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeListBySiteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeeListBySite1
        
        ''' <summary>
        ''' The result is a single DataSet, the same as the other employee responses. It is Nothing
        ''' until set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeListBySiteResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal EmployeeListBySiteResult As System.Data.DataSet)
            MyBase.New
            Me.EmployeeListBySiteResult = EmployeeListBySiteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This request for DealerMangerListForDealerSearch declares no header member, so, like the
    ''' product search request, it sends no cCalritroAuthentication value. Its body holds a Boolean
    ''' flag at Order 0 and the dealer code at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerMangerListForDealerSearch", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerMangerListForDealerSearch
        
        ''' <summary>
        ''' bForDealerSearch is False under the parameterless constructor. The class attaches no
        ''' behaviour to it beyond sending it as the first body element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public bForDealerSearch As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal bForDealerSearch As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.bForDealerSearch = bForDealerSearch
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the response to DealerMangerListForDealerSearch, paired by the Response suffix in
    ''' its WrapperName and by the trailing 1 in the class name. It carries a single DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerMangerListForDealerSearchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerMangerListForDealerSearch1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DealerMangerListForDealerSearchResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DealerMangerListForDealerSearchResult As System.Data.DataSet)
            MyBase.New
            Me.DealerMangerListForDealerSearchResult = DealerMangerListForDealerSearchResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the request for GetEmployeeList: the authentication header plus three body members,
    ''' EmployeeID, bActive and strDealerCode, at Orders 0 to 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEmployeeList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GetEmployeeListRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As ws.cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeID As Integer
        
        ''' <summary>
        ''' bActive here is a true Boolean, unlike the Integer of the same name in the product
        ''' search request. A request built with the parameterless constructor and left unset sends
        ''' False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bActive As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments run header first, then EmployeeID, bActive and strDealerCode, matching the
        ''' Order values 0 to 2.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As ws.cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal bActive As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.EmployeeID = EmployeeID
            Me.bActive = bActive
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the response to GetEmployeeList. Like the other employee operations, it holds one
    ''' DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEmployeeListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GetEmployeeListResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public GetEmployeeListResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetEmployeeListResult As System.Data.DataSet)
            MyBase.New
            Me.GetEmployeeListResult = GetEmployeeListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' GetEmployeeRequest has the same shape as GetEmployeeforSetupRequest and
    ''' EmployeePermissionRequest: the header, EmployeeID at Order 0 and strDealerCode at Order 1.
    ''' Only the WrapperName differs, and that alone selects which operation the message targets.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEmployee", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GetEmployeeRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As ws.cCalritroAuthentication
        
        ''' <summary>
        ''' EmployeeID is an Integer that stays 0 if never set. The class does not validate it, so 0
        ''' or a negative value is sent as is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal cCalritroAuthentication As ws.cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.EmployeeID = EmployeeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the response to GetEmployee. It holds one DataSet, which is Nothing until set.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEmployeeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GetEmployeeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public GetEmployeeResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetEmployeeResult As System.Data.DataSet)
            MyBase.New
            Me.GetEmployeeResult = GetEmployeeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the request for GetEmployeeForGPInfo: the header plus four body members. The two
    ''' dates sit at Order 1 and 2, between EmployeeID and strDealerCode.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEmployeeForGPInfo", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GetEmployeeForGPInfoRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As ws.cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeID As Integer
        
        ''' <summary>
        ''' FromDate and ToDate are copied as given. Nothing here checks that FromDate is not after
        ''' ToDate, and unset values are Date.MinValue rather than Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public FromDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ToDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments run header, EmployeeID, FromDate, ToDate, then strDealerCode. Swapping the
        ''' two Date arguments would compile, because both are Date, but would reverse the range
        ''' sent.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As ws.cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.EmployeeID = EmployeeID
            Me.FromDate = FromDate
            Me.ToDate = ToDate
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the response to GetEmployeeForGPInfo. It holds one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEmployeeForGPInfoResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GetEmployeeForGPInfoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public GetEmployeeForGPInfoResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetEmployeeForGPInfoResult As System.Data.DataSet)
            MyBase.New
            Me.GetEmployeeForGPInfoResult = GetEmployeeForGPInfoResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This request has the same members as GetEmployeeRequest. Its WrapperName,
    ''' GetEmployeeforSetup with a lowercase "for", is the only thing that routes it. XML element
    ''' names are case-sensitive, so that spelling must stay exactly as it is.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEmployeeforSetup", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GetEmployeeforSetupRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As ws.cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal cCalritroAuthentication As ws.cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.EmployeeID = EmployeeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the response to GetEmployeeforSetup. Its WrapperName ends in Response and keeps the
    ''' same lowercase spelling as the request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetEmployeeforSetupResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GetEmployeeforSetupResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public GetEmployeeforSetupResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GetEmployeeforSetupResult As System.Data.DataSet)
            MyBase.New
            Me.GetEmployeeforSetupResult = GetEmployeeforSetupResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the request for EmployeeSearchAdvance: the header plus six body members, three name
    ''' strings, then site and group integers, then the dealer code. How empty strings or zero IDs
    ''' affect the search is up to the service; this class sends Nothing or 0 for anything left
    ''' unset.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeSearchAdvance", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeeSearchAdvanceRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As ws.cCalritroAuthentication
        
        ''' <summary>
        ''' sUname, sLastName and sFirstName are sent exactly as assigned. No trimming, case folding
        ''' or wildcard handling happens in this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public sUname As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sLastName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public sFirstName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public iGroupID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow Order 0 to 5 after the header. The three leading String parameters
        ''' can be swapped at a call site without a compile error, so passing them by position needs
        ''' care.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As ws.cCalritroAuthentication, ByVal sUname As String, ByVal sLastName As String, ByVal sFirstName As String, ByVal iSiteID As Integer, ByVal iGroupID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.sUname = sUname
            Me.sLastName = sLastName
            Me.sFirstName = sFirstName
            Me.iSiteID = iSiteID
            Me.iGroupID = iGroupID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the response to EmployeeSearchAdvance. It holds one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeSearchAdvanceResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeeSearchAdvanceResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeSearchAdvanceResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal EmployeeSearchAdvanceResult As System.Data.DataSet)
            MyBase.New
            Me.EmployeeSearchAdvanceResult = EmployeeSearchAdvanceResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the request for EmployeePermission, with the same
    ''' header-plus-EmployeeID-plus-dealer-code shape as GetEmployeeRequest. Only its WrapperName
    ''' marks it as a permission lookup.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeePermission", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeePermissionRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As ws.cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments run header, then EmployeeID, then strDealerCode, in the same order as the
        ''' members.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As ws.cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.EmployeeID = EmployeeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the response to EmployeePermission. Its single DataSet member holds the result and
    ''' is Nothing until set, the same as the other DataSet responses.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeePermissionResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeePermissionResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeePermissionResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal EmployeePermissionResult As System.Data.DataSet)
            MyBase.New
            Me.EmployeePermissionResult = EmployeePermissionResult
        End Sub
    End Class
End Namespace
