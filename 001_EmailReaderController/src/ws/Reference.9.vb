Option Strict On
Option Explicit On


Namespace ws
    
    ''' <summary>
    ''' Because IsWrapped is true, the 18 body members are written as children of one
    ''' SaleReturnsSearchByte element in the wsMain namespace, ordered 0 to 17. The service matches
    ''' that wrapper name, so the Request suffix on the class is local only. DebuggerStepThrough
    ''' makes the debugger step over these constructors. EditorBrowsable Advanced hides the type
    ''' from default IntelliSense listings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleReturnsSearchByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleReturnsSearchByteRequest
        
        ''' <summary>
        ''' No Name is given to MessageBodyMember, so each field name is also its XML element name.
        ''' Renaming sSaleOrderRef, or changing its Namespace or Order, changes the message the
        ''' service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public sSaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sInvoiceRef As String
        
        ''' <summary>
        ''' Integer, Date and Boolean fields are value types, so they are always present in the
        ''' message. When the caller does not set iSiteID, the service still receives 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iOrderStatusID As Integer
        
        ''' <summary>
        ''' A dtStartDate left unset is sent as Date.MinValue (0001-01-01). Nothing in this class
        ''' checks that dtStartDate comes before dtEndDate.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public dtStartDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public dtEndDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public sProductCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public sPostCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public sCustomerName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public iEmployeeID As Integer
        
        ''' <summary>
        ''' Mobile and RestrictedEmployeeID go on the wire under exactly these names, without the
        ''' type prefix the other members use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public Mobile As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public RestrictedEmployeeID As Integer
        
        ''' <summary>
        ''' The Boolean flags bShowAll, bSalesearchCall, bRetailReturn and bStartWith default to
        ''' False and are sent as False unless set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public bShowAll As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public bSalesearchCall As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public bRetailReturn As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
        Public iChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
        Public bStartWith As Boolean
        
        ''' <summary>
        ''' strDealerCode sits at Order 17, the last body member here. A String field that is never
        ''' assigned stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Leaves the strings Nothing and the value types at 0, False or Date.MinValue, so the
        ''' caller must assign the fields it needs before the message is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the same sequence as the Order values, so positional arguments map
        ''' one-to-one onto body elements. Arguments of the same type can still be swapped without a
        ''' compile error. For example, passing a customer name where sPostCode is expected sends it
        ''' in the sPostCode element, and the same applies to iEmployeeID and RestrictedEmployeeID.
        ''' </summary>
        Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal bShowAll As Boolean, ByVal bSalesearchCall As Boolean, ByVal bRetailReturn As Boolean, ByVal iChannelID As Integer, ByVal bStartWith As Boolean, ByVal strDealerCode As String)
            MyBase.New
            ' Each parameter shadows the field of the same name, so Me. is needed. Without it,
            ' sSaleOrderRef = sSaleOrderRef would assign the parameter to itself and leave the
            ' field Nothing.
            Me.sSaleOrderRef = sSaleOrderRef
            Me.sInvoiceRef = sInvoiceRef
            Me.iSiteID = iSiteID
            Me.iOrderStatusID = iOrderStatusID
            ' Date is a value type, so the field gets its own copy, and later changes to the
            ' caller's variable do not reach the message.
            Me.dtStartDate = dtStartDate
            Me.dtEndDate = dtEndDate
            Me.sProductCode = sProductCode
            Me.sPostCode = sPostCode
            Me.sCustomerName = sCustomerName
            Me.iEmployeeID = iEmployeeID
            Me.Mobile = Mobile
            Me.RestrictedEmployeeID = RestrictedEmployeeID
            Me.bShowAll = bShowAll
            Me.bSalesearchCall = bSalesearchCall
            Me.bRetailReturn = bRetailReturn
            Me.iChannelID = iChannelID
            Me.bStartWith = bStartWith
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrapper for the same operation, holding one body member. The wrapper name
    ''' SaleReturnsSearchByteResponse is what the reply must carry for it to deserialize into this
    ''' class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleReturnsSearchByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleReturnsSearchByteResponse
        
        ''' <summary>
        ''' XmlElementAttribute with DataType base64Binary tells XmlSerializer to write the bytes as
        ''' base64 text, where every 3 bytes become 4 characters. This class does not interpret the
        ''' bytes, so decoding them is left to whoever reads the field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleReturnsSearchByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The array is a reference type, so assigning it stores the caller's array rather than a
        ''' copy. Changing its elements after construction changes what this message holds.
        ''' </summary>
        Public Sub New(ByVal SaleReturnsSearchByteResult() As Byte)
            MyBase.New
            Me.SaleReturnsSearchByteResult = SaleReturnsSearchByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GPAnalysisByCustome, named after its wrapper with no Request suffix. Its
    ''' response class is GPAnalysisByCustome1, and the two names differ only by the trailing digit,
    ''' so code that builds the request must not pick the response type by mistake.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GPAnalysisByCustome", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GPAnalysisByCustome
        
        ''' <summary>
        ''' dtDateFrom and dtDateTo are sent as they are, with no range check in this class. Each is
        ''' Date.MinValue when not assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dtDateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public dtDateTo As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public intRegionID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public intSiteID As Integer
        
        ''' <summary>
        ''' intAnalysisType is a plain Integer with no enumeration, so any value, including 0 by
        ''' default, goes to the service unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public intAnalysisType As Integer
        
        ''' <summary>
        ''' blUseSpPriceAsCost is a Boolean and defaults to False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public blUseSpPriceAsCost As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public strCustomerRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public strCustomerName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The nine parameters follow Order 0 to 8. intRegionID, intSiteID and intAnalysisType are
        ''' three adjacent Integers, so swapping them compiles but sends each value in the wrong
        ''' element.
        ''' </summary>
        Public Sub New(ByVal dtDateFrom As Date, ByVal dtDateTo As Date, ByVal intRegionID As Integer, ByVal intSiteID As Integer, ByVal intAnalysisType As Integer, ByVal blUseSpPriceAsCost As Boolean, ByVal strCustomerRef As String, ByVal strCustomerName As String, ByVal strDealerCode As String)
            MyBase.New
            Me.dtDateFrom = dtDateFrom
            Me.dtDateTo = dtDateTo
            Me.intRegionID = intRegionID
            Me.intSiteID = intSiteID
            Me.intAnalysisType = intAnalysisType
            Me.blUseSpPriceAsCost = blUseSpPriceAsCost
            Me.strCustomerRef = strCustomerRef
            Me.strCustomerName = strCustomerName
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for GPAnalysisByCustome. It maps to the GPAnalysisByCustomeResponse wrapper, so
    ''' replies deserialize into this class rather than into the request class of nearly the same
    ''' name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GPAnalysisByCustomeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GPAnalysisByCustome1
        
        ''' <summary>
        ''' The result is a System.Data.DataSet, which .NET serializes together with its schema. The
        ''' tables and columns it holds are set by the service, not by this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public GPAnalysisByCustomeResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores a reference to the passed DataSet, so the field and the caller share one object.
        ''' </summary>
        Public Sub New(ByVal GPAnalysisByCustomeResult As System.Data.DataSet)
            MyBase.New
            Me.GPAnalysisByCustomeResult = GPAnalysisByCustomeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for ShiftEndSelect_Au. Of the requests in this file, only this one and
    ''' ConnectionViewSearchWithEmployeeRequest carry the cCalritroAuthentication header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ShiftEndSelect_Au", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ShiftEndSelect_AuRequest
        
        ''' <summary>
        ''' MessageHeaderAttribute places this member in the SOAP header rather than in the wrapped
        ''' body. That is why it has no Order value and is not counted among the body elements 0 to
        ''' 3.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication
        
        ''' <summary>
        ''' ShiftID, SiteID and WorkstationID are all Integer and default to 0 when not assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ShiftID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public WorkstationID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The header object comes first among the parameters, followed by the body members in
        ''' Order sequence. ShiftID, SiteID and WorkstationID are adjacent Integers, so their
        ''' positions must be kept when calling.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication, ByVal ShiftID As Integer, ByVal SiteID As Integer, ByVal WorkstationID As Integer, ByVal strDealerCode As String)
            MyBase.New
            ' The order of these assignments has no effect on the message. Placement comes from
            ' the header attribute and the Order values, not from the sequence in the constructor.
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.ShiftID = ShiftID
            Me.SiteID = SiteID
            Me.WorkstationID = WorkstationID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ShiftEndSelect_AuResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ShiftEndSelect_AuResponse
        
        ''' <summary>
        ''' ShiftEndSelect_AuResult is a DataSet whose contents are defined by the service's reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ShiftEndSelect_AuResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ShiftEndSelect_AuResult As System.Data.DataSet)
            MyBase.New
            Me.ShiftEndSelect_AuResult = ShiftEndSelect_AuResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for ReconciliationDisputesSearchGeneral, named after its wrapper with no suffix. Its
    ''' reply maps to ReconciliationDisputesSearchGeneral1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReconciliationDisputesSearchGeneral", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ReconciliationDisputesSearchGeneral
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iServiceprovider As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public dtPeriodStartDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public dtPeriodEndDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iSelectedNetworks As Integer
        
        ''' <summary>
        ''' bPrePay is declared Integer, so the wire carries an int, not a Boolean. Under Option
        ''' Strict a Boolean must be converted explicitly, and in Visual Basic CInt(True) gives -1,
        ''' not 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public bPrePay As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public iReconciliationStatusID As Integer
        
        ''' <summary>
        ''' bResolved is also an Integer, and it defaults to 0 when not set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public bResolved As Integer
        
        ''' <summary>
        ''' sFilter and sStatementRef are passed through as they are; this class does not validate,
        ''' trim or escape them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public sFilter As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public sStatementRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The ten parameters follow Order 0 to 9. bPrePay, iReconciliationStatusID and bResolved
        ''' are consecutive Integers, so their positions must be kept when calling.
        ''' </summary>
        Public Sub New(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal iSelectedNetworks As Integer, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal bResolved As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal strDealerCode As String)
            MyBase.New
            Me.iServiceprovider = iServiceprovider
            Me.dtPeriodStartDate = dtPeriodStartDate
            Me.dtPeriodEndDate = dtPeriodEndDate
            Me.iSelectedNetworks = iSelectedNetworks
            Me.bPrePay = bPrePay
            Me.iReconciliationStatusID = iReconciliationStatusID
            Me.bResolved = bResolved
            Me.sFilter = sFilter
            Me.sStatementRef = sStatementRef
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for ReconciliationDisputesSearchGeneral, mapped to the wrapper
    ''' ReconciliationDisputesSearchGeneralResponse. Its single result is base64 bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReconciliationDisputesSearchGeneralResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ReconciliationDisputesSearchGeneral1
        
        ''' <summary>
        ''' These bytes are base64 on the wire and are handed to the caller undecoded.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public ReconciliationDisputesSearchGeneralResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ReconciliationDisputesSearchGeneralResult() As Byte)
            MyBase.New
            Me.ReconciliationDisputesSearchGeneralResult = ReconciliationDisputesSearchGeneralResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Shares its first nine members, from Order 0 to 8, with ReconciliationDisputesSearchGeneral.
    ''' It then adds the two dispute-value bounds and IsUnrecognisedOnly, which moves strDealerCode
    ''' to Order 12, so the two request types are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReconciliationDisputesSearchByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ReconciliationDisputesSearchByteListRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iServiceprovider As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public dtPeriodStartDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public dtPeriodEndDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iSelectedNetworks As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public bPrePay As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public iReconciliationStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public bResolved As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public sFilter As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public sStatementRef As String
        
        ''' <summary>
        ''' The Decimal bounds both default to 0. This class does not check that
        ''' dDisputeValueGreaterThan is below dDisputeValueLessThan, so the caller must supply a
        ''' consistent pair.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public dDisputeValueGreaterThan As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public dDisputeValueLessThan As Decimal
        
        ''' <summary>
        ''' IsUnrecognisedOnly defaults to False and is always sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public IsUnrecognisedOnly As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The thirteen parameters follow Order 0 to 12. dDisputeValueGreaterThan and
        ''' dDisputeValueLessThan are adjacent Decimals and must not be swapped.
        ''' </summary>
        Public Sub New(ByVal iServiceprovider As Integer, ByVal dtPeriodStartDate As Date, ByVal dtPeriodEndDate As Date, ByVal iSelectedNetworks As Integer, ByVal bPrePay As Integer, ByVal iReconciliationStatusID As Integer, ByVal bResolved As Integer, ByVal sFilter As String, ByVal sStatementRef As String, ByVal dDisputeValueGreaterThan As Decimal, ByVal dDisputeValueLessThan As Decimal, ByVal IsUnrecognisedOnly As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.iServiceprovider = iServiceprovider
            Me.dtPeriodStartDate = dtPeriodStartDate
            Me.dtPeriodEndDate = dtPeriodEndDate
            Me.iSelectedNetworks = iSelectedNetworks
            Me.bPrePay = bPrePay
            Me.iReconciliationStatusID = iReconciliationStatusID
            Me.bResolved = bResolved
            Me.sFilter = sFilter
            Me.sStatementRef = sStatementRef
            Me.dDisputeValueGreaterThan = dDisputeValueGreaterThan
            Me.dDisputeValueLessThan = dDisputeValueLessThan
            Me.IsUnrecognisedOnly = IsUnrecognisedOnly
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for ReconciliationDisputesSearchByteList, with one base64 byte array in the wrapper
    ''' ReconciliationDisputesSearchByteListResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ReconciliationDisputesSearchByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ReconciliationDisputesSearchByteListResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public ReconciliationDisputesSearchByteListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' As with the other byte responses, the array reference is stored without copying.
        ''' </summary>
        Public Sub New(ByVal ReconciliationDisputesSearchByteListResult() As Byte)
            MyBase.New
            Me.ReconciliationDisputesSearchByteListResult = ReconciliationDisputesSearchByteListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries 24 body members, Order 0 to 23, plus one header member. It is the largest request in
    ''' this namespace block, so positional construction needs the most care.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionViewSearchWithEmployee", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ConnectionViewSearchWithEmployeeRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ServiceProviderID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DateTo As Date
        
        ''' <summary>
        ''' ConnectionReference is a String here. In SuspendedConnectionListByteRequest the matching
        ''' member is spelled ConnectionReferance, and each element name follows its own field
        ''' exactly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ConnectionReference As String
        
        ''' <summary>
        ''' SaleOrderReferance is the element name as spelled here, and the service matches it
        ''' letter for letter.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public SaleOrderReferance As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public PhoneNumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public IMEI As String
        
        ''' <summary>
        ''' ConnectionStatusID and iConStatusID, at Order 18, are separate Integer elements, and
        ''' each is sent as 0 unless set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public ConnectionStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public SiteID As Integer
        
        ''' <summary>
        ''' AllConnection and bShowAll, at Order 23, are independent Booleans, and both default to
        ''' False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public AllConnection As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public sTarrifName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public sNote As String
        
        ''' <summary>
        ''' The DateFrom/DateTo, disconnected and renewal date pairs are all Date values that
        ''' default to Date.MinValue. None of them is range-checked in this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public dtDisconnecteDateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public dtDisconnectedDateTo As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public sDealerName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
        Public sCustomerName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
        Public sPostCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
        Public iConStatusID As Integer
        
        ''' <summary>
        ''' dtRenivalDateFrom and dtRenivalDateTo keep their spelling as element names.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
        Public dtRenivalDateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
        Public dtRenivalDateTo As Date
        
        ''' <summary>
        ''' SalePersonDealerManagerIDs is carried as a single String, and this class does no
        ''' splitting or validation on it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=21)>  _
        Public SalePersonDealerManagerIDs As String
        
        ''' <summary>
        ''' This request names its dealer member DealerCode, not strDealerCode as the other requests
        ''' do. It sits at Order 22, before bShowAll, not last.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=22)>  _
        Public DealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=23)>  _
        Public bShowAll As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The 25 parameters take the header first and then the body members in Order sequence.
        ''' Several same-typed pairs sit side by side, such as DateFrom/DateTo and
        ''' sCustomerName/sPostCode, and swapping either pair compiles without error.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal SaleOrderReferance As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal sDealerName As String, ByVal sCustomerName As String, ByVal sPostCode As String, ByVal EmployeeID As Integer, ByVal iConStatusID As Integer, ByVal dtRenivalDateFrom As Date, ByVal dtRenivalDateTo As Date, ByVal SalePersonDealerManagerIDs As String, ByVal DealerCode As String, ByVal bShowAll As Boolean)
            MyBase.New
            ' The header reference is stored as passed, so the object is shared with the caller.
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.ServiceProviderID = ServiceProviderID
            Me.DateFrom = DateFrom
            Me.DateTo = DateTo
            Me.ConnectionReference = ConnectionReference
            Me.SaleOrderReferance = SaleOrderReferance
            Me.PhoneNumber = PhoneNumber
            Me.IMEI = IMEI
            Me.ConnectionStatusID = ConnectionStatusID
            Me.SiteID = SiteID
            Me.AllConnection = AllConnection
            Me.sTarrifName = sTarrifName
            Me.sNote = sNote
            Me.dtDisconnecteDateFrom = dtDisconnecteDateFrom
            Me.dtDisconnectedDateTo = dtDisconnectedDateTo
            Me.sDealerName = sDealerName
            Me.sCustomerName = sCustomerName
            Me.sPostCode = sPostCode
            Me.EmployeeID = EmployeeID
            Me.iConStatusID = iConStatusID
            Me.dtRenivalDateFrom = dtRenivalDateFrom
            Me.dtRenivalDateTo = dtRenivalDateTo
            Me.SalePersonDealerManagerIDs = SalePersonDealerManagerIDs
            Me.DealerCode = DealerCode
            Me.bShowAll = bShowAll
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for ConnectionViewSearchWithEmployee, returning a DataSet in the wrapper
    ''' ConnectionViewSearchWithEmployeeResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionViewSearchWithEmployeeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ConnectionViewSearchWithEmployeeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ConnectionViewSearchWithEmployeeResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ConnectionViewSearchWithEmployeeResult As System.Data.DataSet)
            MyBase.New
            Me.ConnectionViewSearchWithEmployeeResult = ConnectionViewSearchWithEmployeeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SuspendedConnectionListByte, with six body members. It is the only request here
    ''' with no date members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SuspendedConnectionListByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SuspendedConnectionListByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public Customer As String
        
        ''' <summary>
        ''' ChannelID is the only Integer in this request and is sent as 0 when not assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public PhoneNo As String
        
        ''' <summary>
        ''' The element name is ConnectionReferance, spelled as it stands here, unlike
        ''' ConnectionReference in ConnectionViewSearchWithEmployeeRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public ConnectionReferance As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The six parameters follow Order 0 to 5. SaleOrderRef and Customer are adjacent Strings,
        ''' as are PhoneNo, ConnectionReferance and strDealerCode, so their positions must be kept.
        ''' </summary>
        Public Sub New(ByVal SaleOrderRef As String, ByVal Customer As String, ByVal ChannelID As Integer, ByVal PhoneNo As String, ByVal ConnectionReferance As String, ByVal strDealerCode As String)
            MyBase.New
            Me.SaleOrderRef = SaleOrderRef
            Me.Customer = Customer
            Me.ChannelID = ChannelID
            Me.PhoneNo = PhoneNo
            Me.ConnectionReferance = ConnectionReferance
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for SuspendedConnectionListByte, with one base64 byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SuspendedConnectionListByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SuspendedConnectionListByteResponse
        
        ''' <summary>
        ''' XmlSerializer decodes this base64 text back into bytes, and the bytes are not
        ''' interpreted any further here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SuspendedConnectionListByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference directly, so later changes to that array show
        ''' through this field.
        ''' </summary>
        Public Sub New(ByVal SuspendedConnectionListByteResult() As Byte)
            MyBase.New
            Me.SuspendedConnectionListByteResult = SuspendedConnectionListByteResult
        End Sub
    End Class
    
End Namespace
