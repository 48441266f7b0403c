' Defines the request and response message contracts for a set of SOAP operations, pairing each
' request type with a response type named after the same wrapper element. A caller fills a request
' in one of two ways: set fields one by one after the empty constructor, or pass every value at
' once to the full constructor. The caller then hands the request to the service channel and reads
' the fields of the response it gets back. Results come back either as a DataSet or as a base64
' byte array. The wrapper names, namespaces and Order values set the XML layout, so each must
' match the service exactly.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' Wrapped under the element RejectedOrderListForManagerByte, so the ten body fields are written as
''' children of that single element in the given namespace. Renaming the class leaves the wire
''' format unchanged, but changing WrapperName or the namespace does not. EditorBrowsable Advanced
''' keeps the type out of default completion lists, and DebuggerStepThrough makes the debugger step
''' over its constructors.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RejectedOrderListForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class RejectedOrderListForManagerByteRequest
    
    ''' <summary>
    ''' Order fixes each element's position in the body: SOReference is written first and DealerCode
    ''' tenth. Inserting a field or renumbering therefore shifts the sequence the service reads. No
    ''' check for Nothing is made on any string field here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SOReference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ChannelID As Integer
    
    ''' <summary>
    ''' DateFrom and DateTo are value types, so a request built with the empty constructor carries
    ''' Date.MinValue for any bound the caller leaves unset.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public DateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public DateTo As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public CustomerName As String
    
    ''' <summary>
    ''' SaleOrderTypeID and EmployeeID are Integers, so an unset filter holds 0 rather than Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public SaleOrderTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public EmployeeID As Integer
    
    ''' <summary>
    ''' WithSaleOrderValue is False unless the caller sets it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public WithSaleOrderValue As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public DealerCode As String
    
    ''' <summary>
    ''' Leaves every field at its type default: Nothing for strings, 0 for integers, False for the
    ''' Boolean and Date.MinValue for dates.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Each parameter has the same name as a field, so the Me. prefix is what directs each
    ''' assignment to the field. Without it the parameter would be assigned to itself and the field
    ''' would stay at its default. Parameters follow the same sequence as the Order values 0 to 9.
    ''' </summary>
    Public Sub New(ByVal SOReference As String, ByVal SiteID As Integer, ByVal ChannelID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal CustomerName As String, ByVal SaleOrderTypeID As Integer, ByVal EmployeeID As Integer, ByVal WithSaleOrderValue As Boolean, ByVal DealerCode As String)
        MyBase.New
        Me.SOReference = SOReference
        Me.SiteID = SiteID
        Me.ChannelID = ChannelID
        Me.DateFrom = DateFrom
        Me.DateTo = DateTo
        Me.CustomerName = CustomerName
        Me.SaleOrderTypeID = SaleOrderTypeID
        Me.EmployeeID = EmployeeID
        Me.WithSaleOrderValue = WithSaleOrderValue
        Me.DealerCode = DealerCode
    End Sub
End Class

''' <summary>
''' Response wrapper RejectedOrderListForManagerByteResponse with one body member, which carries the
''' result as raw bytes rather than as a DataSet.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RejectedOrderListForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class RejectedOrderListForManagerByteResponse
    
    ''' <summary>
    ''' DataType base64Binary makes the XmlSerializer write the array as base64 text, where each 3
    ''' bytes become 4 characters, so a 300 byte result is sent as 400 characters. Nothing in this
    ''' class interprets the bytes; turning them into rows is left to the caller.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public RejectedOrderListForManagerByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference as passed; arrays are reference types, so later changes the
    ''' caller makes to that array are visible through this field.
    ''' </summary>
    Public Sub New(ByVal RejectedOrderListForManagerByteResult() As Byte)
        MyBase.New
        Me.RejectedOrderListForManagerByteResult = RejectedOrderListForManagerByteResult
    End Sub
End Class

''' <summary>
''' Unlike the requests around it, this one has a SOAP header as well as a body.
''' cCalritroAuthentication travels in the header, so the wrapper element holds only strDealerCode.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SalesAndConnectionSummaryLoadLookup", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SalesAndConnectionSummaryLoadLookupRequest
    
    ''' <summary>
    ''' MessageHeader places this member in the SOAP header under the given namespace, outside the
    ''' wrapper element, and it takes no part in body ordering.
    ''' </summary>
    <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
    Public cCalritroAuthentication As cCalritroAuthentication
    
    ''' <summary>
    ''' The only body member, so Order 0 is its sole position.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the header object and the dealer code as given; passing Nothing for the header is not
    ''' rejected here.
    ''' </summary>
    Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal strDealerCode As String)
        MyBase.New
        Me.cCalritroAuthentication = cCalritroAuthentication
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Returns a DataSet rather than bytes, so the result arrives as XML inside the wrapper element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SalesAndConnectionSummaryLoadLookupResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SalesAndConnectionSummaryLoadLookupResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SalesAndConnectionSummaryLoadLookupResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SalesAndConnectionSummaryLoadLookupResult As System.Data.DataSet)
        MyBase.New
        Me.SalesAndConnectionSummaryLoadLookupResult = SalesAndConnectionSummaryLoadLookupResult
    End Sub
End Class

''' <summary>
''' This request and its response lack the EditorBrowsable attribute, so both show in ordinary
''' completion lists. The request carries three DataSets alongside scalar values: thirteen body
''' members in all, ordered 0 to 12.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CashBackClaimBySaleOrderSave", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CashBackClaimBySaleOrderSaveRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public dsCashBack As System.Data.DataSet
    
    ''' <summary>
    ''' TotalPayment is Decimal, so amounts keep exact decimal digits; for example, 10.10 stays
    ''' 10.10 rather than becoming a binary approximation. It is 0 when left unset.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public TotalPayment As Decimal
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public WorkStationID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public ShiftID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public CurrencyID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public Comment As String
    
    ''' <summary>
    ''' dsAllocation and dsDisplay are both DataSets, at Order 8 and 10. The compiler cannot catch
    ''' one being assigned to the other's field, and doing so sends it under the wrong element name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public dsAllocation As System.Data.DataSet
    
    ''' <summary>
    ''' iInvoiceID is sent here at Order 9, and a field of the same name comes back in the response
    ''' at Order 1.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public iInvoiceID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public dsDisplay As System.Data.DataSet
    
    ''' <summary>
    ''' bDirectPayment is False unless the caller sets it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public bDirectPayment As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Thirteen parameters in the same sequence as the Order values. As in the other full
    ''' constructors, Me. separates each field from its same-named parameter.
    ''' </summary>
    Public Sub New(ByVal dsCashBack As System.Data.DataSet, ByVal TotalPayment As Decimal, ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal WorkStationID As Integer, ByVal ShiftID As Integer, ByVal CurrencyID As Integer, ByVal Comment As String, ByVal dsAllocation As System.Data.DataSet, ByVal iInvoiceID As Integer, ByVal dsDisplay As System.Data.DataSet, ByVal bDirectPayment As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.dsCashBack = dsCashBack
        Me.TotalPayment = TotalPayment
        Me.EmployeeID = EmployeeID
        Me.SiteID = SiteID
        Me.WorkStationID = WorkStationID
        Me.ShiftID = ShiftID
        Me.CurrencyID = CurrencyID
        Me.Comment = Comment
        Me.dsAllocation = dsAllocation
        Me.iInvoiceID = iInvoiceID
        Me.dsDisplay = dsDisplay
        Me.bDirectPayment = bDirectPayment
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Two body members come back: the Boolean result at Order 0 and iInvoiceID at Order 1. A caller
''' that reads only the Boolean discards the invoice value the reply carries.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CashBackClaimBySaleOrderSaveResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CashBackClaimBySaleOrderSaveResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CashBackClaimBySaleOrderSaveResult As Boolean
    
    ''' <summary>
    ''' An Integer, so it is never Nothing; reading it after the call gives the value the service
    ''' placed at Order 1.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iInvoiceID As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CashBackClaimBySaleOrderSaveResult As Boolean, ByVal iInvoiceID As Integer)
        MyBase.New
        Me.CashBackClaimBySaleOrderSaveResult = CashBackClaimBySaleOrderSaveResult
        Me.iInvoiceID = iInvoiceID
    End Sub
End Class

''' <summary>
''' Ten filters mixing Integer identifiers, two strings and two date ranges. The first range sits at
''' Order 5 and 6, and the estimated delivery range at Order 8 and 9.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PurchaseOrderSearchByWarehouseStatusByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class PurchaseOrderSearchByWarehouseStatusByteRequest
    
    ''' <summary>
    ''' iWarehouseStatus is a plain Integer code; no named set of allowed values is defined in this
    ''' file.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iWarehouseStatus As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iStockSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public sPurchaseOrderRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public iSupplierID As Integer
    
    ''' <summary>
    ''' All four Date fields default to Date.MinValue. A caller who fills only dtDateFrom and
    ''' dtDateTo therefore still sends both estimated delivery bounds as Date.MinValue.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public dtDateFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public dtDateTo As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public iPurchaseOrderStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public dtEstimatedDeliveryFrom As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public dtEstimatedDeliveryTo As Date
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Parameters follow Order 0 to 9 exactly; swapping two arguments of the same type, such as the
    ''' two date ranges, compiles without complaint but sends the values under the wrong elements.
    ''' </summary>
    Public Sub New(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal strDealerCode As String, ByVal sPurchaseOrderRef As String, ByVal iSupplierID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal iPurchaseOrderStatusID As Integer, ByVal dtEstimatedDeliveryFrom As Date, ByVal dtEstimatedDeliveryTo As Date)
        MyBase.New
        Me.iWarehouseStatus = iWarehouseStatus
        Me.iStockSiteID = iStockSiteID
        Me.strDealerCode = strDealerCode
        Me.sPurchaseOrderRef = sPurchaseOrderRef
        Me.iSupplierID = iSupplierID
        Me.dtDateFrom = dtDateFrom
        Me.dtDateTo = dtDateTo
        Me.iPurchaseOrderStatusID = iPurchaseOrderStatusID
        Me.dtEstimatedDeliveryFrom = dtEstimatedDeliveryFrom
        Me.dtEstimatedDeliveryTo = dtEstimatedDeliveryTo
    End Sub
End Class

''' <summary>
''' Same shape as the other byte responses: a single base64 body member at Order 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="PurchaseOrderSearchByWarehouseStatusByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class PurchaseOrderSearchByWarehouseStatusByteResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public PurchaseOrderSearchByWarehouseStatusByteResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal PurchaseOrderSearchByWarehouseStatusByteResult() As Byte)
        MyBase.New
        Me.PurchaseOrderSearchByWarehouseStatusByteResult = PurchaseOrderSearchByWarehouseStatusByteResult
    End Sub
End Class

''' <summary>
''' Seven body members with no EditorBrowsable attribute, so the type shows in normal completion
''' lists. dtFromDate and dtToDate at Order 3 and 4 form the only date range.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DistributionInvoicePendingListByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DistributionInvoicePendingListByteRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public sSaleOrderRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public sDespatchRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public dtFromDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public dtToDate As Date
    
    ''' <summary>
    ''' iCustomerID goes out here at Order 5, and the response returns a field of the same name at
    ''' Order 1.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public iCustomerID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iDealerCategoryID As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal strDealerCode As String, ByVal sSaleOrderRef As String, ByVal sDespatchRef As String, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal iCustomerID As Integer, ByVal iDealerCategoryID As Integer)
        MyBase.New
        Me.strDealerCode = strDealerCode
        Me.sSaleOrderRef = sSaleOrderRef
        Me.sDespatchRef = sDespatchRef
        Me.dtFromDate = dtFromDate
        Me.dtToDate = dtToDate
        Me.iCustomerID = iCustomerID
        Me.iDealerCategoryID = iDealerCategoryID
    End Sub
End Class

''' <summary>
''' Carries two body members: the base64 byte result at Order 0 and iCustomerID at Order 1.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DistributionInvoicePendingListByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DistributionInvoicePendingListByteResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public DistributionInvoicePendingListByteResult() As Byte
    
    ''' <summary>
    ''' An Integer, so it holds 0 rather than Nothing when left at its default.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iCustomerID As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference without copying it, along with the customer identifier.
    ''' </summary>
    Public Sub New(ByVal DistributionInvoicePendingListByteResult() As Byte, ByVal iCustomerID As Integer)
        MyBase.New
        Me.DistributionInvoicePendingListByteResult = DistributionInvoicePendingListByteResult
        Me.iCustomerID = iCustomerID
    End Sub
End Class

''' <summary>
''' Acts as a request even without the Request suffix; its wrapper element is POSearchGeneral, and
''' its nine fields are ordered 0 to 8.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="POSearchGeneral", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class POSearchGeneral
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public PurchaseOrderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public Reference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public SupplierID As Integer
    
    ''' <summary>
    ''' OrderStatusTypeID is Short, with a range of -32768 to 32767. Under Option Strict an Integer
    ''' needs an explicit conversion to fit here, and CShort(40000) throws an OverflowException.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public OrderStatusTypeID As Short
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public FromDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public ToDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public ProductName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Nine parameters in Order sequence, each assigned through Me. to its same-named field.
    ''' </summary>
    Public Sub New(ByVal PurchaseOrderID As Integer, ByVal Reference As String, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderStatusTypeID As Short, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ProductName As String, ByVal strDealerCode As String)
        MyBase.New
        Me.PurchaseOrderID = PurchaseOrderID
        Me.Reference = Reference
        Me.SiteID = SiteID
        Me.SupplierID = SupplierID
        Me.OrderStatusTypeID = OrderStatusTypeID
        Me.FromDate = FromDate
        Me.ToDate = ToDate
        Me.ProductName = ProductName
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Named POSearchGeneral1, but its wrapper is POSearchGeneralResponse. The element name on the wire
''' comes from WrapperName, so the class name matters only to code inside this program.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="POSearchGeneralResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class POSearchGeneral1
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public POSearchGeneralResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal POSearchGeneralResult As System.Data.DataSet)
        MyBase.New
        Me.POSearchGeneralResult = POSearchGeneralResult
    End Sub
End Class

''' <summary>
''' Repeats the nine fields of POSearchGeneral at the same Order positions 0 to 8, then adds
''' PurchaseOrderBatchRef at 9 and SaleOrderRef at 10. The two types share no base class, so moving
''' values between them means copying them field by field.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="POSearchWithPOBatchRef", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class POSearchWithPOBatchRef
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public PurchaseOrderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public Reference As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public SupplierID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public OrderStatusTypeID As Short
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public FromDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public ToDate As Date
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public ProductName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public PurchaseOrderBatchRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public SaleOrderRef As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Eleven parameters; the first nine match the POSearchGeneral constructor in type and
    ''' sequence, and the last two fill the added references.
    ''' </summary>
    Public Sub New(ByVal PurchaseOrderID As Integer, ByVal Reference As String, ByVal SiteID As Integer, ByVal SupplierID As Integer, ByVal OrderStatusTypeID As Short, ByVal FromDate As Date, ByVal ToDate As Date, ByVal ProductName As String, ByVal strDealerCode As String, ByVal PurchaseOrderBatchRef As String, ByVal SaleOrderRef As String)
        MyBase.New
        Me.PurchaseOrderID = PurchaseOrderID
        Me.Reference = Reference
        Me.SiteID = SiteID
        Me.SupplierID = SupplierID
        Me.OrderStatusTypeID = OrderStatusTypeID
        Me.FromDate = FromDate
        Me.ToDate = ToDate
        Me.ProductName = ProductName
        Me.strDealerCode = strDealerCode
        Me.PurchaseOrderBatchRef = PurchaseOrderBatchRef
        Me.SaleOrderRef = SaleOrderRef
    End Sub
End Class

''' <summary>
''' Named POSearchWithPOBatchRef1, but the wire uses the wrapper POSearchWithPOBatchRefResponse; the
''' result is a DataSet at Order 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="POSearchWithPOBatchRefResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class POSearchWithPOBatchRef1
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public POSearchWithPOBatchRefResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal POSearchWithPOBatchRefResult As System.Data.DataSet)
        MyBase.New
        Me.POSearchWithPOBatchRefResult = POSearchWithPOBatchRefResult
    End Sub
End Class

''' <summary>
''' Sends its main payload as a byte array and receives a DataSet back, the opposite direction to
''' the byte list operations above.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSaveByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSaveByteRequest
    
    ''' <summary>
    ''' Written as base64 text, so the byte array grows by a third on the wire; for example, 3000
    ''' bytes become 4000 characters.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public dsChangesByt() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer
    
    ''' <summary>
    ''' bCalculateStaffCommission is False unless the caller sets it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public bCalculateStaffCommission As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal dsChangesByt() As Byte, ByVal SiteID As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.dsChangesByt = dsChangesByt
        Me.SiteID = SiteID
        Me.bCalculateStaffCommission = bCalculateStaffCommission
        Me.strDealerCode = strDealerCode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSaveByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSaveByteResponse
    
    ''' <summary>
    ''' The reply to the byte request is a DataSet rather than bytes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SaleOrderSaveByteResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaleOrderSaveByteResult As System.Data.DataSet)
        MyBase.New
        Me.SaleOrderSaveByteResult = SaleOrderSaveByteResult
    End Sub
End Class

''' <summary>
''' Sends a DataSet rather than bytes. CompleteOrder and GetInvoiceData are Boolean switches that
''' default to False when the empty constructor is used.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnSaleOrderSaveWithTransaction", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DealerReturnSaleOrderSaveWithTransactionRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public dsChanges As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public CompleteOrder As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public GetInvoiceData As Boolean
    
    ''' <summary>
    ''' Spelled WorkstationID here but WorkStationID in the cash back request. Field names become
    ''' element names, so each spelling must stay as its own operation expects.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public WorkstationID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Seven parameters following Order 0 to 6; each is assigned through Me. so the field, not the
    ''' same-named parameter, receives the value.
    ''' </summary>
    Public Sub New(ByVal dsChanges As System.Data.DataSet, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CompleteOrder As Boolean, ByVal GetInvoiceData As Boolean, ByVal WorkstationID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.dsChanges = dsChanges
        Me.SiteID = SiteID
        Me.EmployeeID = EmployeeID
        Me.CompleteOrder = CompleteOrder
        Me.GetInvoiceData = GetInvoiceData
        Me.WorkstationID = WorkstationID
        Me.strDealerCode = strDealerCode
    End Sub
End Class
