' Holds paired request and response message contracts that a WCF client serializes into wrapped
' SOAP bodies for search, lookup and save operations. Each request class carries its filter or
' save arguments as public fields, and their Order values fix the sequence of child elements
' inside the wrapper element. The matching response class carries the result: five responses
' return a Byte array sent as base64 text, two return a DataSet, and the save returns a Boolean
' together with an integer. Every class has a parameterless constructor that leaves fields at
' their type defaults and a second constructor that fills every field. Only the lookup request
' sends an object as a message header instead of in the body.
Namespace ws
    
    ''' <summary>
    ''' Request message for the pending fulfilment despatch search. Because IsWrapped is True, the
    ''' ten body fields travel as children of one wrapper element named by WrapperName in
    ''' WrapperNamespace, so both strings must match the service exactly for the call to reach the
    ''' right operation. DebuggerStepThrough makes the debugger step over these members, and
    ''' EditorBrowsable Advanced can hide the type from IntelliSense lists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingFulfillmentDespatchSearchForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
    Public Class PendingFulfillmentDespatchSearchForManagerByteRequest
        
        ''' <summary>
        ''' Order values 0 through 9 set the sequence of body elements inside the wrapper.
        ''' Renumbering these attributes changes the message layout on the wire, not just the source
        ''' order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iWarehouseStatus As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iStockSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public LogedInEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strProductBarcode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public sSaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public sCustomerDealerName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public iFulfillmentSupplierOrderStatusID As Integer
        
        ''' <summary>
        ''' dtDateFrom and dtDateTo are plain Date values, not nullable ones. An unset field is
        ''' still sent, holding Date's default of 1 January 0001, so a caller who wants no date
        ''' limit has to pick a value the service accepts.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public dtDateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public dtDateTo As Date
        
        ''' <summary>
        ''' The parameterless constructor exists for serializers that create the object before
        ''' filling it. It leaves integers at 0, strings at Nothing and dates at their default, so a
        ''' caller using it must set each field before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills all ten fields in the same sequence as their Order values. Each parameter has the
        ''' same name as its field, so the Me qualifier is what sends each value to the field
        ''' instead of back to the parameter.
        ''' </summary>
        Public Sub New(ByVal iWarehouseStatus As Integer, ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal strProductBarcode As String, ByVal sSaleOrderRef As String, ByVal sCustomerDealerName As String, ByVal iFulfillmentSupplierOrderStatusID As Integer, ByVal dtDateFrom As Date, ByVal dtDateTo As Date)
            ' The class declares no Inherits clause, so MyBase.New runs Object's constructor
            ' before any field is assigned.
            MyBase.New
            Me.iWarehouseStatus = iWarehouseStatus
            Me.iStockSiteID = iStockSiteID
            Me.LogedInEmployeeID = LogedInEmployeeID
            Me.strDealerCode = strDealerCode
            Me.strProductBarcode = strProductBarcode
            Me.sSaleOrderRef = sSaleOrderRef
            Me.sCustomerDealerName = sCustomerDealerName
            Me.iFulfillmentSupplierOrderStatusID = iFulfillmentSupplierOrderStatusID
            Me.dtDateFrom = dtDateFrom
            Me.dtDateTo = dtDateTo
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for the despatch search. Its single body element holds the whole result as a Byte
    ''' array, and the wrapper name is the request's wrapper name with Response appended.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingFulfillmentDespatchSearchForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
    Public Class PendingFulfillmentDespatchSearchForManagerByteResponse
        
        ''' <summary>
        ''' DataType base64Binary makes the XmlSerializer write and read this array as base64 text,
        ''' which grows the payload by about a third; for example, 300 raw bytes become 400
        ''' characters. The code here leaves the meaning of the bytes to the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public PendingFulfillmentDespatchSearchForManagerByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Array assignment in Visual Basic copies the reference, so this field and the caller's
        ''' variable point to the same array, and later changes made through either one show in
        ''' both.
        ''' </summary>
        Public Sub New(ByVal PendingFulfillmentDespatchSearchForManagerByteResult() As Byte)
            MyBase.New
            Me.PendingFulfillmentDespatchSearchForManagerByteResult = PendingFulfillmentDespatchSearchForManagerByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the sale-order search behind pending fulfilment invoices. It has four body
    ''' fields in Order 0 to 3. Its wrapper name spells Fulfilment with one l, while the despatch
    ''' search spells it Fulfillment, and each spelling has to match its own service operation
    ''' exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForPendingFulfilmentInvoiceByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
    Public Class SaleOrderSearchForPendingFulfilmentInvoiceByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iStockSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public LogedInEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' This field is named SaleOrderRef, while other requests use sSaleOrderRef. Since the
        ''' element name comes from the field name, the two are different elements and cannot be
        ''' swapped between messages.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public SaleOrderRef As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 to 3. Positional callers pass the site ID first and the
        ''' sale-order reference last.
        ''' </summary>
        Public Sub New(ByVal iStockSiteID As Integer, ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String, ByVal SaleOrderRef As String)
            MyBase.New
            Me.iStockSiteID = iStockSiteID
            Me.LogedInEmployeeID = LogedInEmployeeID
            Me.strDealerCode = strDealerCode
            Me.SaleOrderRef = SaleOrderRef
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for the sale-order invoice search. Like the other byte-returning searches, it
    ''' carries a single base64-encoded array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForPendingFulfilmentInvoiceByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
    Public Class SaleOrderSearchForPendingFulfilmentInvoiceByteResponse
        
        ''' <summary>
        ''' Base64 text turns back into bytes when the response is read, so the caller receives the
        ''' decoded array rather than the text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderSearchForPendingFulfilmentInvoiceByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleOrderSearchForPendingFulfilmentInvoiceByteResult() As Byte)
            MyBase.New
            Me.SaleOrderSearchForPendingFulfilmentInvoiceByteResult = SaleOrderSearchForPendingFulfilmentInvoiceByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the rejected-order list. Its ten body fields mix strings, integers, two dates
    ''' and one Boolean, in Order 0 through 9.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RejectedOrderListForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
    Public Class RejectedOrderListForManagerByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SOReference As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ChannelID As Integer
        
        ''' <summary>
        ''' Here the date range sits at Order 3 and 4, between ChannelID and CustomerName, while the
        ''' other requests put their dates later. Positional callers of the full constructor must
        ''' therefore pass DateFrom and DateTo as the fourth and fifth arguments.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public DateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public DateTo As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public CustomerName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public SaleOrderTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public EmployeeID As Integer
        
        ''' <summary>
        ''' WithSaleOrderValue is a plain Boolean, so a message built with the parameterless
        ''' constructor sends False unless the caller sets it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public WithSaleOrderValue As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public DealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes its parameters in the same order as the Order values, from SOReference at 0 to
        ''' DealerCode at 9. Each parameter is copied into the field of the same name.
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
    ''' Response for the rejected-order list. It returns one base64 Byte array element under the
    ''' wrapper named for the request plus Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RejectedOrderListForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
    Public Class RejectedOrderListForManagerByteResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public RejectedOrderListForManagerByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal RejectedOrderListForManagerByteResult() As Byte)
            MyBase.New
            Me.RejectedOrderListForManagerByteResult = RejectedOrderListForManagerByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the sales and connection summary lookup. It is the only message here with a
    ''' header member as well as a body member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SalesAndConnectionSummaryLoadLookup", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
    Public Class SalesAndConnectionSummaryLoadLookupRequest
        
        ''' <summary>
        ''' MessageHeader places this object in the SOAP header, outside the wrapper element, so it
        ''' has no Order value and is not a body member. The parameterless constructor leaves it
        ''' Nothing, so it carries no values until it is set.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the header object first, then the dealer code. That matches the header-then-body
        ''' layout, not any Order value, because the header member has none.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SalesAndConnectionSummaryLoadLookupResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
    Public Class SalesAndConnectionSummaryLoadLookupResponse
        
        ''' <summary>
        ''' This operation returns a DataSet instead of bytes. A DataSet writes its schema alongside
        ''' its rows, so the client can rebuild the tables without knowing their shape in advance.
        ''' </summary>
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
    ''' Request for the cash-back claim save. It has no EditorBrowsable attribute, unlike most
    ''' classes here, so IntelliSense lists it normally. It carries thirteen body fields, three of
    ''' them DataSets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CashBackClaimBySaleOrderSave", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
    Public Class CashBackClaimBySaleOrderSaveRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dsCashBack As System.Data.DataSet
        
        ''' <summary>
        ''' TotalPayment is a Decimal, which keeps decimal fractions exact; for example, 10.10 stays
        ''' 10.10 instead of becoming the nearest binary fraction.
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
        ''' dsAllocation (Order 8) and dsDisplay (Order 10) are separate DataSets from dsCashBack
        ''' (Order 0). Each one is serialized as its own element, schema included.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public dsAllocation As System.Data.DataSet
        
        ''' <summary>
        ''' iInvoiceID is sent in the request, and a field with the same name comes back in the
        ''' response. The two are separate fields on separate objects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public iInvoiceID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public dsDisplay As System.Data.DataSet
        
        ''' <summary>
        ''' bDirectPayment defaults to False when the parameterless constructor is used.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public bDirectPayment As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Thirteen parameters in Order sequence, from dsCashBack at 0 to strDealerCode at 12.
        ''' DataSet parameters are stored by reference, so the caller's DataSets are the ones that
        ''' get serialized when the message is sent.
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
    ''' Response for the save. It has two body elements: the Boolean result at Order 0 and an
    ''' invoice ID at Order 1. Like its request, it lacks the EditorBrowsable attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CashBackClaimBySaleOrderSaveResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
    Public Class CashBackClaimBySaleOrderSaveResponse
        
        ''' <summary>
        ''' Holds the operation's Boolean result. If the element were missing when read, the field
        ''' would keep its default of False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CashBackClaimBySaleOrderSaveResult As Boolean
        
        ''' <summary>
        ''' Carries the invoice ID back from the service. A caller who wants the service's value
        ''' reads it here, because setting this field does not change the request object's own
        ''' iInvoiceID.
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
    ''' Request for the purchase-order search by warehouse status. It has ten body fields, including
    ''' two separate date ranges.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PurchaseOrderSearchByWarehouseStatusByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
    Public Class PurchaseOrderSearchByWarehouseStatusByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iWarehouseStatus As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iStockSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' This purchase-order reference is a string, unlike the integer ID fields around it, so it
        ''' goes out as text exactly as given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public sPurchaseOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public iSupplierID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public dtDateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public dtDateTo As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public iPurchaseOrderStatusID As Integer
        
        ''' <summary>
        ''' The estimated delivery range at Order 8 and 9 is separate from the order date range at
        ''' Order 5 and 6. All four are non-nullable Dates, so all four are always sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public dtEstimatedDeliveryFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public dtEstimatedDeliveryTo As Date
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the field order. A positional caller supplies the order date range as
        ''' the sixth and seventh arguments and the estimated delivery range as the ninth and tenth.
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
    ''' Response for the purchase-order search. It returns one base64-encoded Byte array element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PurchaseOrderSearchByWarehouseStatusByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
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
    ''' Request for the pending distribution invoice list. It has seven body fields and, like the
    ''' cash-back messages, no EditorBrowsable attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DistributionInvoicePendingListByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
    Public Class DistributionInvoicePendingListByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sSaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public sDespatchRef As String
        
        ''' <summary>
        ''' These date fields are named dtFromDate and dtToDate, not dtDateFrom and dtDateTo as in
        ''' other requests. Since element names follow field names, the two spellings produce
        ''' different elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public dtFromDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public dtToDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public iCustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public iDealerCategoryID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the seven fields in Order sequence. The dates go fourth and fifth, and the two
        ''' integer IDs go last.
        ''' </summary>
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
    ''' Response for the distribution invoice list. It carries the base64 result at Order 0 and an
    ''' integer at Order 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DistributionInvoicePendingListByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
    Public Class DistributionInvoicePendingListByteResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public DistributionInvoicePendingListByteResult() As Byte
        
        ''' <summary>
        ''' iCustomerID also appears in the request. The value the service sends back lands in this
        ''' field, separate from the request object's field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iCustomerID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DistributionInvoicePendingListByteResult() As Byte, ByVal iCustomerID As Integer)
            MyBase.New
            Me.DistributionInvoicePendingListByteResult = DistributionInvoicePendingListByteResult
            Me.iCustomerID = iCustomerID
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the general purchase-order search. The class name matches its wrapper name and
    ''' has no Request suffix. Its nine body fields run from Order 0 to 8.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="POSearchGeneral", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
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
        ''' OrderStatusTypeID is a Short, while the other IDs here are Integers. Its range is -32768
        ''' to 32767, so narrowing an Integer such as 40000 into it fails with an overflow.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public OrderStatusTypeID As Short
        
        ''' <summary>
        ''' FromDate and ToDate are plain Dates, so an unset pair still travels as Date's default
        ''' value.
        ''' </summary>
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
        ''' Takes OrderStatusTypeID as a Short in fifth position, so a caller holding an Integer has
        ''' to convert it before the call.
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
    ''' Response for the general purchase-order search. The message uses the wrapper name
    ''' POSearchGeneralResponse rather than the class name POSearchGeneral1, so renaming the class
    ''' has no effect on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="POSearchGeneralResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>  _
    Public Class POSearchGeneral1
        
        ''' <summary>
        ''' Returns its result as a DataSet, like the summary lookup, instead of as a Byte array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public POSearchGeneralResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given DataSet reference, so the caller and this message share one DataSet
        ''' object.
        ''' </summary>
        Public Sub New(ByVal POSearchGeneralResult As System.Data.DataSet)
            MyBase.New
            Me.POSearchGeneralResult = POSearchGeneralResult
        End Sub
    End Class
    
End Namespace
