' Defines the SOAP message contracts a WCF client uses to call a set of service operations, mostly
' as request and response pairs, with one class per message. Each request carries its arguments as
' public fields, and every request includes strDealerCode. Only the four despatch and customer
' lookup requests also send a cCalritroAuthentication value as a SOAP header; the other requests
' send body fields only. Responses return a base64-encoded byte array, an Object array or a
' DataSet, and the two GRN save responses also return sTrackableError. Every class has an empty
' constructor and a constructor that assigns each argument to the field of the same name.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    ''' <summary>
    ''' IsWrapped true puts all body members inside one XML element whose name and namespace come
    ''' from WrapperName and WrapperNamespace. Both are part of the message the service receives, so
    ''' renaming either changes the XML on the wire even if the class and field names stay the same.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReference", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceRequest
        
        ''' <summary>
        ''' MessageHeader sends this value as a SOAP header outside the wrapper element. That is why
        ''' it has no Order and does not count in the body sequence that starts at 0 below.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication
        
        ''' <summary>
        ''' Order fixes where each body member is written inside the wrapper, here from 0 to 9.
        ''' Inserting a field or renumbering one changes the element sequence on the wire. When the
        ''' empty constructor is used, this Boolean stays False unless it is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public blInitial As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iSaleID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public dsSaleLocal As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public sFilter As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public iStockSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public iFulfillmentSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public WorkStationID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public ObjectTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Creates an empty instance that can be filled field by field. Unset fields keep their
        ''' type defaults: 0 for Integer, False for Boolean, and Nothing for String, DataSet and the
        ''' header object.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor takes the header first, then the ten body values in the same sequence as
        ''' their Order numbers. For example, New(auth, True, 42, ds, "x", 1, 2, 3, 4, 5, code) sets
        ''' iSaleID 42, iStockSiteID 1, SiteID 2, iFulfillmentSiteID 3, WorkStationID 4 and
        ''' ObjectTypeID 5.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal SiteID As Integer, ByVal iFulfillmentSiteID As Integer, ByVal WorkStationID As Integer, ByVal ObjectTypeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.blInitial = blInitial
            Me.iSaleID = iSaleID
            ' DataSet is a class, so this stores the caller's reference rather than a copy. Any
            ' change the caller makes to that DataSet before the message is serialized is included
            ' in what is sent.
            Me.dsSaleLocal = dsSaleLocal
            Me.sFilter = sFilter
            Me.iStockSiteID = iStockSiteID
            Me.SiteID = SiteID
            Me.iFulfillmentSiteID = iFulfillmentSiteID
            Me.WorkStationID = WorkStationID
            Me.ObjectTypeID = ObjectTypeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' The response wrapper name is the request wrapper name with Response appended. The single
    ''' result field is read from inside that element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResponse
        
        ''' <summary>
        ''' The result is an Object array, so each element arrives as whatever type deserialization
        ''' produces for it, and callers must cast every element themselves. If no result is
        ''' assigned, the field stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResult() As Object
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as given. Later edits to the caller's array are visible
        ''' through this field.
        ''' </summary>
        Public Sub New(ByVal DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResult() As Object)
            MyBase.New
            Me.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResult = DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This is a smaller authenticated request: three Integer identifiers and the dealer code, with
    ''' the authentication header still sent outside the body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAllDeliveryMethodWithLabelPrinterList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListAllDeliveryMethodWithLabelPrinterListRequest
        
        ''' <summary>
        ''' This is the same header placement as the first request, so the authentication object is
        ''' not part of the Order sequence here either.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication
        
        ''' <summary>
        ''' CustomerID, DeliveryMethodID and WorkStationID are adjacent Integer fields at positions
        ''' 0, 1 and 2. The constructor fills them strictly by argument position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DeliveryMethodID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public WorkStationID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(auth, 10, 20, 30, code) sets CustomerID 10, DeliveryMethodID 20 and WorkStationID
        ''' 30. Because all three are Integer, only their position tells them apart.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal DeliveryMethodID As Integer, ByVal WorkStationID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.CustomerID = CustomerID
            Me.DeliveryMethodID = DeliveryMethodID
            Me.WorkStationID = WorkStationID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAllDeliveryMethodWithLabelPrinterListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListAllDeliveryMethodWithLabelPrinterListResponse
        
        ''' <summary>
        ''' Like the first response, this returns an untyped Object array, and each element must be
        ''' cast by the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerListAllDeliveryMethodWithLabelPrinterListResult() As Object
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerListAllDeliveryMethodWithLabelPrinterListResult() As Object)
            MyBase.New
            Me.CustomerListAllDeliveryMethodWithLabelPrinterListResult = CustomerListAllDeliveryMethodWithLabelPrinterListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the smallest authenticated request. Here strDealerCode comes first at Order 0,
    ''' whereas the two requests above put it last. Values therefore cannot be mapped between these
    ''' classes by position.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleDespatchLookupList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleDespatchLookupListRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public WorkStationID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the header, then strDealerCode, then WorkStationID, matching the body order 0 then
        ''' 1.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal strDealerCode As String, ByVal WorkStationID As Integer)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.strDealerCode = strDealerCode
            Me.WorkStationID = WorkStationID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleDespatchLookupListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleDespatchLookupListResponse
        
        ''' <summary>
        ''' XmlElement with DataType base64Binary makes XmlSerializer write the whole byte array as
        ''' base64 text in one element instead of one element per byte. After decoding, the bytes
        ''' are opaque here and must be interpreted by whatever code reads this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleDespatchLookupListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleDespatchLookupListResult() As Byte)
            MyBase.New
            Me.SaleDespatchLookupListResult = SaleDespatchLookupListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This request shares blInitial, iSaleID, dsSaleLocal, sFilter and iStockSiteID with the first
    ''' request, but puts strDealerCode and WorkStationID at positions 0 and 1 and adds iDespatchID
    ''' at position 7. The two classes use the same names at different positions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleDespatchLookupLoadDataNewLoadLookups", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleDespatchLookupLoadDataNewLoadLookupsRequest
        
        ''' <summary>
        ''' The authentication object again goes in the SOAP header, so the body Order still starts
        ''' at 0 with strDealerCode.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public WorkStationID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public blInitial As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iSaleID As Integer
        
        ''' <summary>
        ''' This holds the caller's DataSet reference. It is written through the DataSet's own XML
        ''' serialization and is Nothing unless assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public dsSaleLocal As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public sFilter As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public iStockSiteID As Integer
        
        ''' <summary>
        ''' iDespatchID is the last body member. Adding a member after it would need Order 8 to keep
        ''' the existing sequence unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public iDespatchID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(auth, code, 7, False, 42, ds, "x", 3, 99) sets WorkStationID 7, blInitial False,
        ''' iSaleID 42, iStockSiteID 3 and iDespatchID 99. The arguments follow Order 0 to 7 after
        ''' the header.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal strDealerCode As String, ByVal WorkStationID As Integer, ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal iDespatchID As Integer)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.strDealerCode = strDealerCode
            Me.WorkStationID = WorkStationID
            Me.blInitial = blInitial
            Me.iSaleID = iSaleID
            Me.dsSaleLocal = dsSaleLocal
            Me.sFilter = sFilter
            Me.iStockSiteID = iStockSiteID
            Me.iDespatchID = iDespatchID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleDespatchLookupLoadDataNewLoadLookupsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleDespatchLookupLoadDataNewLoadLookupsResponse
        
        ''' <summary>
        ''' The result is one base64 element holding raw bytes, which the caller decodes into
        ''' whatever structure it expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleDespatchLookupLoadDataNewLoadLookupsResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleDespatchLookupLoadDataNewLoadLookupsResult() As Byte)
            MyBase.New
            Me.SaleDespatchLookupLoadDataNewLoadLookupsResult = SaleDespatchLookupLoadDataNewLoadLookupsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This request has no MessageHeader member, so it carries no authentication header and sends
    ''' only the body fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackItemsList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class TrackItemsListRequest
        
        ''' <summary>
        ''' TrackableNumbers is a String array serialized as repeated elements inside the wrapper.
        ''' With the empty constructor it is Nothing, which in VB is distinct from an array with
        ''' zero items.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public TrackableNumbers() As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The array reference is stored rather than copied. Editing the caller's array before the
        ''' call changes what is sent.
        ''' </summary>
        Public Sub New(ByVal TrackableNumbers() As String, ByVal strDealerCode As String)
            MyBase.New
            Me.TrackableNumbers = TrackableNumbers
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackItemsListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class TrackItemsListResponse
        
        ''' <summary>
        ''' The tracking result comes back as base64 bytes, with no accompanying status field in
        ''' this response.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public TrackItemsListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal TrackItemsListResult() As Byte)
            MyBase.New
            Me.TrackItemsListResult = TrackItemsListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This request carries ObjectTypeID and ObjectID in that order plus the dealer code, and has
    ''' no authentication header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConcurrencyCheckGetLastUpdate", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ConcurrencyCheckGetLastUpdateRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ObjectTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public ObjectID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(5, 12, code) sets ObjectTypeID 5 and ObjectID 12. Both are Integer, so swapping the
        ''' first two arguments compiles and silently sends the values the other way round.
        ''' </summary>
        Public Sub New(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.ObjectTypeID = ObjectTypeID
            Me.ObjectID = ObjectID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConcurrencyCheckGetLastUpdateResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ConcurrencyCheckGetLastUpdateResponse
        
        ''' <summary>
        ''' The result is a base64 byte array. This class gives it no typed structure, so readers
        ''' must know the layout the service uses.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public ConcurrencyCheckGetLastUpdateResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal ConcurrencyCheckGetLastUpdateResult() As Byte)
            MyBase.New
            Me.ConcurrencyCheckGetLastUpdateResult = ConcurrencyCheckGetLastUpdateResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike most classes here, the GRN save messages carry no EditorBrowsable attribute, so they
    ''' appear in IntelliSense under normal settings. Like the tracking request, they send no
    ''' authentication header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GRNSave", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GRNSaveRequest
        
        ''' <summary>
        ''' Three DataSets occupy positions 0, 1 and 2. Each is a separate element, and any of them
        ''' is Nothing unless assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dsChanges As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public dsReceivedGoods As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public dsPurchaseOrder As System.Data.DataSet
        
        ''' <summary>
        ''' sTrackableError is sent here and is also a member of GRNSaveResponse. The value the
        ''' caller gets back after the call is read from the response field, not from this one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public sTrackableError As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(changes, received, po, err, code) assigns the three DataSets in Order 0 to 2 and
        ''' then the error string and the dealer code. Every DataSet is stored by reference.
        ''' </summary>
        Public Sub New(ByVal dsChanges As System.Data.DataSet, ByVal dsReceivedGoods As System.Data.DataSet, ByVal dsPurchaseOrder As System.Data.DataSet, ByVal sTrackableError As String, ByVal strDealerCode As String)
            MyBase.New
            Me.dsChanges = dsChanges
            Me.dsReceivedGoods = dsReceivedGoods
            Me.dsPurchaseOrder = dsPurchaseOrder
            Me.sTrackableError = sTrackableError
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GRNSaveResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GRNSaveResponse
        
        ''' <summary>
        ''' The save result is returned as a whole DataSet at body position 0, ahead of the error
        ''' string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public GRNSaveResult As System.Data.DataSet
        
        ''' <summary>
        ''' This is the returned sTrackableError at Order 1. It is a separate field from the
        ''' request's copy, so the two can hold different strings.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sTrackableError As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GRNSaveResult As System.Data.DataSet, ByVal sTrackableError As String)
            MyBase.New
            Me.GRNSaveResult = GRNSaveResult
            Me.sTrackableError = sTrackableError
        End Sub
    End Class
    
    ''' <summary>
    ''' Where GRNSave sends dsChanges and dsReceivedGoods, this request sends a single byte array.
    ''' dsPurchaseOrder, sTrackableError and strDealerCode follow in the same relative order, now at
    ''' positions 1 to 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GRNSaveByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GRNSaveByteRequest
        
        ''' <summary>
        ''' byteMergedData is written as one base64 element. Its internal layout is not described by
        ''' this class and must match what the receiving side reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public byteMergedData() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public dsPurchaseOrder As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public sTrackableError As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(bytes, po, err, code) fills byteMergedData, dsPurchaseOrder, sTrackableError and
        ''' strDealerCode in Order 0 to 3.
        ''' </summary>
        Public Sub New(ByVal byteMergedData() As Byte, ByVal dsPurchaseOrder As System.Data.DataSet, ByVal sTrackableError As String, ByVal strDealerCode As String)
            MyBase.New
            Me.byteMergedData = byteMergedData
            Me.dsPurchaseOrder = dsPurchaseOrder
            Me.sTrackableError = sTrackableError
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GRNSaveByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GRNSaveByteResponse
        
        ''' <summary>
        ''' This returns bytes in place of the DataSet that GRNSaveResponse returns, plus the same
        ''' sTrackableError field at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public GRNSaveByteResult() As Byte
        
        ''' <summary>
        ''' This is the returned error string. Callers read this field, not the one they sent in
        ''' GRNSaveByteRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sTrackableError As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal GRNSaveByteResult() As Byte, ByVal sTrackableError As String)
            MyBase.New
            Me.GRNSaveByteResult = GRNSaveByteResult
            Me.sTrackableError = sTrackableError
        End Sub
    End Class
    
    ''' <summary>
    ''' This request has fourteen body members, from Order 0 to 13, and no authentication header.
    ''' Several neighbouring fields share a type, so constructor argument order matters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PurchaseOrderDetailProductSearchByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class PurchaseOrderDetailProductSearchByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public PurchaseOrderID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public IssueSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public InvoiceSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public DeliverySiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public SupplierID As Integer
        
        ''' <summary>
        ''' Name, ProductCode and BarCode are three adjacent String fields. A call that swaps them
        ''' still compiles and sends the text under the wrong element names.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public Name As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public ProductCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public BarCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public ProductCategoryID As Integer
        
        ''' <summary>
        ''' ChannelIDs is a single String, not an array, so any set of channel values has to travel
        ''' inside one string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public ChannelIDs As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public ProductDepartmentID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public SupplierProductCode As String
        
        ''' <summary>
        ''' SearchType is a plain Integer with no enumeration attached. Its accepted values are set
        ''' by whatever reads it, not by this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public SearchType As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' New(100, 1, 2, 3, 50, "n", "p", "b", 4, "c", 6, "s", 0, code) sets PurchaseOrderID 100,
        ''' IssueSiteID 1, InvoiceSiteID 2, DeliverySiteID 3, SupplierID 50, ProductCategoryID 4,
        ''' ChannelIDs "c", ProductDepartmentID 6, SupplierProductCode "s" and SearchType 0.
        ''' </summary>
        Public Sub New(ByVal PurchaseOrderID As Integer, ByVal IssueSiteID As Integer, ByVal InvoiceSiteID As Integer, ByVal DeliverySiteID As Integer, ByVal SupplierID As Integer, ByVal Name As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal ChannelIDs As String, ByVal ProductDepartmentID As Integer, ByVal SupplierProductCode As String, ByVal SearchType As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.PurchaseOrderID = PurchaseOrderID
            Me.IssueSiteID = IssueSiteID
            Me.InvoiceSiteID = InvoiceSiteID
            Me.DeliverySiteID = DeliverySiteID
            Me.SupplierID = SupplierID
            Me.Name = Name
            Me.ProductCode = ProductCode
            Me.BarCode = BarCode
            Me.ProductCategoryID = ProductCategoryID
            Me.ChannelIDs = ChannelIDs
            Me.ProductDepartmentID = ProductDepartmentID
            Me.SupplierProductCode = SupplierProductCode
            Me.SearchType = SearchType
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PurchaseOrderDetailProductSearchByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class PurchaseOrderDetailProductSearchByteResponse
        
        ''' <summary>
        ''' The search result arrives as base64 bytes that the caller decodes itself.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public PurchaseOrderDetailProductSearchByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal PurchaseOrderDetailProductSearchByteResult() As Byte)
            MyBase.New
            Me.PurchaseOrderDetailProductSearchByteResult = PurchaseOrderDetailProductSearchByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This request filters by reference, supplier, date range, status, site and employee, and
    ''' sends no authentication header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchPendingReservedPOListByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DespatchPendingReservedPOListByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public POReference As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SupplierID As Integer
        
        ''' <summary>
        ''' Date is a value type, so FromDate and ToDate can never be Nothing. The empty constructor
        ''' leaves both at Date.MinValue, which is then sent like any other date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public FromDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ToDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public StatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' FromDate and ToDate are adjacent Date arguments. Nothing here checks that FromDate is
        ''' earlier than ToDate, so a reversed pair is sent unchanged.
        ''' </summary>
        Public Sub New(ByVal POReference As String, ByVal SupplierID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.POReference = POReference
            Me.SupplierID = SupplierID
            Me.FromDate = FromDate
            Me.ToDate = ToDate
            Me.StatusID = StatusID
            Me.SiteID = SiteID
            Me.EmployeeID = EmployeeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
End Namespace
