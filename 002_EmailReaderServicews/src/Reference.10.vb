' Defines the WCF message contract classes a client proxy uses to build and read SOAP messages for
' a remote web service. The operations cover commission reconciliation, sale product and sale
' order data, retail initialisation data and database update checks. Each class maps one request
' or one response: its MessageContract attribute wraps the body members in a single element with
' the given wrapper name and namespace, and each body member becomes a child element placed by its
' Order value. Every class pairs a parameterless constructor, which the serializer uses to create
' an empty instance, with a full constructor that copies each argument into the field of the same
' name. Byte arrays travel as base64 text and DataSets travel as nested XML. Option Strict Off
' lets implicit narrowing conversions compile in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' Reply of the reconciliation save operation. The wrapper name and namespace, not the class name,
''' are matched against the element the service returns, so changing either string stops the reply
''' from binding. DebuggerStepThrough makes the debugger step over this class's constructors rather
''' than into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="AutoCommissionReconciliationSave_LogicInDALResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class AutoCommissionReconciliationSave_LogicInDALResponse
    
    ''' <summary>
    ''' Order 0 puts the Boolean result first inside the wrapper, and the other members follow as
    ''' Order 1 to 5. Renumbering them changes the element sequence the deserializer expects, so
    ''' keep these values in step with the service.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public AutoCommissionReconciliationSave_LogicInDALResult As Boolean
    
    ''' <summary>
    ''' The element name of each body member comes from its field name, so renaming
    ''' mdsCommissionStatement or its siblings changes the XML the proxy looks for. Each DataSet is
    ''' carried as XML inside its own element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public mdsCommissionStatement As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public mdsReconciliationSearch As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public mdsConnectionElementPaymentDetail As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public mdsConnectionCommissionPayment As System.Data.DataSet
    
    ''' <summary>
    ''' A field with this name also appears in both the compressed request and the compressed
    ''' response. In that operation the amount therefore travels to the service and back.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public dCommissionDueForPeriod As Decimal
    
    ''' <summary>
    ''' The message serializer needs this empty constructor to create the object before it fills
    ''' each field from the incoming XML.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The Me. prefix is required on every assignment because each parameter shadows the field of
    ''' the same name. Without it, the parameter would be assigned to itself and the field would
    ''' keep its default.
    ''' </summary>
    Public Sub New(ByVal AutoCommissionReconciliationSave_LogicInDALResult As Boolean, ByVal mdsCommissionStatement As System.Data.DataSet, ByVal mdsReconciliationSearch As System.Data.DataSet, ByVal mdsConnectionElementPaymentDetail As System.Data.DataSet, ByVal mdsConnectionCommissionPayment As System.Data.DataSet, ByVal dCommissionDueForPeriod As Decimal)
        MyBase.New
        Me.AutoCommissionReconciliationSave_LogicInDALResult = AutoCommissionReconciliationSave_LogicInDALResult
        Me.mdsCommissionStatement = mdsCommissionStatement
        Me.mdsReconciliationSearch = mdsReconciliationSearch
        Me.mdsConnectionElementPaymentDetail = mdsConnectionElementPaymentDetail
        Me.mdsConnectionCommissionPayment = mdsConnectionCommissionPayment
        Me.dCommissionDueForPeriod = dCommissionDueForPeriod
    End Sub
End Class

''' <summary>
''' Request of the compressed reconciliation save. The wrapper name drops the Request suffix that
''' the class name carries, and its spelling must stay exactly as it stands because the service
''' matches on this string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="AutoCommissionReconciliationSave_LogicInDAL_Commpressed", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class AutoCommissionReconciliationSave_LogicInDAL_CommpressedRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public mdsConfiguration As System.Data.DataSet
    
    ''' <summary>
    ''' The XmlElement DataType of base64Binary writes the raw bytes as base64 text inside the body.
    ''' Four characters are sent for every three bytes, so a 300-byte arrData becomes 400 characters
    ''' on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public arrData() As Byte
    
    ''' <summary>
    ''' mdsLookup sits between the byte payload and the commission statement at Order 2. The Order
    ''' values, not where the fields are declared, decide the sequence of the elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public mdsLookup As System.Data.DataSet
    
    ''' <summary>
    ''' The same field name appears in the compressed response at Order 1. The statement is sent
    ''' with the request, and the copy the service returns comes back in the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public mdsCommissionStatement As System.Data.DataSet
    
    ''' <summary>
    ''' The ten miMapField integers occupy Order 4 through 13 and are sent as plain numbers. The
    ''' proxy does no range checking, so zero or negative values reach the service unchanged.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public miMapFieldCommissionID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public miMapFieldIMEIID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public miMapFieldPhoneNumberID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public miMapFieldCommissionTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public miMapFieldAgreementNumberID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public miMapFieldDateID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public miMapFieldTariffID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public miMapFieldPaymentReasonID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public miMapFieldCommentID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public miMapFieldUserNameID As Integer
    
    ''' <summary>
    ''' sSelectedNetworks and strDealerCode are passed through as given. No format or length rule is
    ''' applied in this class.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public sSelectedNetworks As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Present in both the compressed request and the compressed response. The caller supplies an
    ''' amount here and reads the service's value from the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
    Public dCommissionDueForPeriod As Decimal
    
    ''' <summary>
    ''' bIsClawback is only sent to the service. No member of that name appears in the compressed
    ''' response.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
    Public bIsClawback As Boolean
    
    ''' <summary>
    ''' bImportSuccess is also a member of the compressed response at Order 3. A caller sends a
    ''' starting flag here and reads the outcome from the reply object, not from this request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
    Public bImportSuccess As Boolean
    
    ''' <summary>
    ''' miPhoneNoLength and bIsPhoneNoStartwithZero are the last body members, at Order 19 and 20. A
    ''' member added after them would take Order 21 to keep every existing element in place.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
    Public miPhoneNoLength As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
    Public bIsPhoneNoStartwithZero As Boolean
    
    ''' <summary>
    ''' The serializer uses this empty constructor. All fields keep their type defaults until they
    ''' are set: Nothing for the DataSets, arrays and strings, 0 for the numbers and False for the
    ''' flags.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The arguments follow the same sequence as Order 0 to 20 of the body members, so a call can
    ''' be checked against the wire layout position by position. All 21 values must be supplied
    ''' through this overload.
    ''' </summary>
    Public Sub New(ByVal mdsConfiguration As System.Data.DataSet, ByVal arrData() As Byte, ByVal mdsLookup As System.Data.DataSet, ByVal mdsCommissionStatement As System.Data.DataSet, ByVal miMapFieldCommissionID As Integer, ByVal miMapFieldIMEIID As Integer, ByVal miMapFieldPhoneNumberID As Integer, ByVal miMapFieldCommissionTypeID As Integer, ByVal miMapFieldAgreementNumberID As Integer, ByVal miMapFieldDateID As Integer, ByVal miMapFieldTariffID As Integer, ByVal miMapFieldPaymentReasonID As Integer, ByVal miMapFieldCommentID As Integer, ByVal miMapFieldUserNameID As Integer, ByVal sSelectedNetworks As String, ByVal strDealerCode As String, ByVal dCommissionDueForPeriod As Decimal, ByVal bIsClawback As Boolean, ByVal bImportSuccess As Boolean, ByVal miPhoneNoLength As Integer, ByVal bIsPhoneNoStartwithZero As Boolean)
        MyBase.New
        Me.mdsConfiguration = mdsConfiguration
        ' Only the array reference is stored, not a copy. Any change the caller makes to the array
        ' before the message is sent will appear in the request.
        Me.arrData = arrData
        Me.mdsLookup = mdsLookup
        Me.mdsCommissionStatement = mdsCommissionStatement
        Me.miMapFieldCommissionID = miMapFieldCommissionID
        Me.miMapFieldIMEIID = miMapFieldIMEIID
        Me.miMapFieldPhoneNumberID = miMapFieldPhoneNumberID
        Me.miMapFieldCommissionTypeID = miMapFieldCommissionTypeID
        Me.miMapFieldAgreementNumberID = miMapFieldAgreementNumberID
        Me.miMapFieldDateID = miMapFieldDateID
        Me.miMapFieldTariffID = miMapFieldTariffID
        Me.miMapFieldPaymentReasonID = miMapFieldPaymentReasonID
        Me.miMapFieldCommentID = miMapFieldCommentID
        Me.miMapFieldUserNameID = miMapFieldUserNameID
        Me.sSelectedNetworks = sSelectedNetworks
        Me.strDealerCode = strDealerCode
        Me.dCommissionDueForPeriod = dCommissionDueForPeriod
        Me.bIsClawback = bIsClawback
        Me.bImportSuccess = bImportSuccess
        Me.miPhoneNoLength = miPhoneNoLength
        Me.bIsPhoneNoStartwithZero = bIsPhoneNoStartwithZero
    End Sub
End Class

''' <summary>
''' Reply of the compressed reconciliation save. It carries a byte result first, then the same
''' statement, amount and import flag that the compressed request sends. This lets one round trip
''' both hand data to the service and return the service's values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="AutoCommissionReconciliationSave_LogicInDAL_CommpressedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class AutoCommissionReconciliationSave_LogicInDAL_CommpressedResponse
    
    ''' <summary>
    ''' The result arrives as base64 text and is decoded back into bytes. The proxy does no further
    ''' decoding, so unpacking the contents is left to the caller.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public AutoCommissionReconciliationSave_LogicInDAL_CommpressedResult() As Byte
    
    ''' <summary>
    ''' At Order 1 here, but at Order 3 in the compressed request. Each class numbers its own
    ''' members independently.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public mdsCommissionStatement As System.Data.DataSet
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public dCommissionDueForPeriod As Decimal
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public bImportSuccess As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies the four reply values into their fields. The byte array is kept by reference, as in
    ''' the request.
    ''' </summary>
    Public Sub New(ByVal AutoCommissionReconciliationSave_LogicInDAL_CommpressedResult() As Byte, ByVal mdsCommissionStatement As System.Data.DataSet, ByVal dCommissionDueForPeriod As Decimal, ByVal bImportSuccess As Boolean)
        MyBase.New
        Me.AutoCommissionReconciliationSave_LogicInDAL_CommpressedResult = AutoCommissionReconciliationSave_LogicInDAL_CommpressedResult
        Me.mdsCommissionStatement = mdsCommissionStatement
        Me.dCommissionDueForPeriod = dCommissionDueForPeriod
        Me.bImportSuccess = bImportSuccess
    End Sub
End Class

''' <summary>
''' EditorBrowsable Advanced hides this class from default IntelliSense lists, but it can still be
''' named in code. It carries four identifiers for the sale product byte-list call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleProductDataByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleProductDataByteListRequest
    
    ''' <summary>
    ''' This request orders ProductID, CountryID, SiteID, while SaleInitialDataByteListRequest
    ''' orders CountryID, SiteID, ProductID. Take care when copying values between the two.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ProductID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public CountryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public SiteID As Integer
    
    ''' <summary>
    ''' This field is DealerCode, whereas most other requests here use strDealerCode. The field name
    ''' becomes the element name, so the two are different elements and cannot be swapped.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public DealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets all four body members in Order 0 to 3.
    ''' </summary>
    Public Sub New(ByVal ProductID As Integer, ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal DealerCode As String)
        MyBase.New
        Me.ProductID = ProductID
        Me.CountryID = CountryID
        Me.SiteID = SiteID
        Me.DealerCode = DealerCode
    End Sub
End Class

''' <summary>
''' Reply holding only the base64-encoded byte result. An empty reply leaves the array as Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleProductDataByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleProductDataByteListResponse
    
    ''' <summary>
    ''' base64Binary tells the XML layer to decode the text into this Byte array.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleProductDataByteListResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaleProductDataByteListResult() As Byte)
        MyBase.New
        Me.SaleProductDataByteListResult = SaleProductDataByteListResult
    End Sub
End Class

''' <summary>
''' Request for the sale initial data byte list. It adds an ActiveOnly flag to the country, site and
''' product identifiers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleInitialDataByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleInitialDataByteListRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CountryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ProductID As Integer
    
    ''' <summary>
    ''' ActiveOnly is the only Boolean in this request and sits at Order 3, just before the dealer
    ''' code.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ActiveOnly As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The argument order follows the Order values: CountryID, SiteID, ProductID, ActiveOnly,
    ''' strDealerCode.
    ''' </summary>
    Public Sub New(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal ProductID As Integer, ByVal ActiveOnly As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.CountryID = CountryID
        Me.SiteID = SiteID
        Me.ProductID = ProductID
        Me.ActiveOnly = ActiveOnly
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply carrying the initial data as a single base64 byte array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleInitialDataByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleInitialDataByteListResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleInitialDataByteListResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaleInitialDataByteListResult() As Byte)
        MyBase.New
        Me.SaleInitialDataByteListResult = SaleInitialDataByteListResult
    End Sub
End Class

''' <summary>
''' Request naming one sale order by its integer ID, together with the dealer code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderDataByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderDataByteListRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SaleOrderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the two body members in Order 0 and 1.
    ''' </summary>
    Public Sub New(ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.SaleOrderID = SaleOrderID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply carrying the sale order data as base64 bytes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderDataByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderDataByteListResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleOrderDataByteListResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaleOrderDataByteListResult() As Byte)
        MyBase.New
        Me.SaleOrderDataByteListResult = SaleOrderDataByteListResult
    End Sub
End Class

''' <summary>
''' Request for the byte-list variant without trackables. The class name has no Request suffix, so
''' its reply class takes a trailing 1 to avoid a clash. The wire names come from the WrapperName
''' strings, not from these class names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderDataByteListWithoutTrackables", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderDataByteListWithoutTrackables
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SaleOrderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' ChannelID at Order 2 is the member that sets this request apart from
    ''' SaleOrderDataByteListRequest.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ChannelID As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal ChannelID As Integer)
        MyBase.New
        Me.SaleOrderID = SaleOrderID
        Me.strDealerCode = strDealerCode
        Me.ChannelID = ChannelID
    End Sub
End Class

''' <summary>
''' Despite its name, this class is the reply: its wrapper name ends in Response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderDataByteListWithoutTrackablesResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderDataByteListWithoutTrackables1
    
    ''' <summary>
    ''' The byte result arrives as base64 text, the same as the other byte-list replies.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleOrderDataByteListWithoutTrackablesResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaleOrderDataByteListWithoutTrackablesResult() As Byte)
        MyBase.New
        Me.SaleOrderDataByteListWithoutTrackablesResult = SaleOrderDataByteListWithoutTrackablesResult
    End Sub
End Class

''' <summary>
''' Same three members as the byte-list variant, but the matching reply returns a DataSet instead of
''' bytes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderDataListWithoutTrackables", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderDataListWithoutTrackables
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SaleOrderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ChannelID As Integer
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The argument order SaleOrderID, strDealerCode, ChannelID matches Order 0 to 2.
    ''' </summary>
    Public Sub New(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal ChannelID As Integer)
        MyBase.New
        Me.SaleOrderID = SaleOrderID
        Me.strDealerCode = strDealerCode
        Me.ChannelID = ChannelID
    End Sub
End Class

''' <summary>
''' Reply class whose wrapper name ends in Response. The trailing 1 only separates it from the
''' request class name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderDataListWithoutTrackablesResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderDataListWithoutTrackables1
    
    ''' <summary>
    ''' Returned as a DataSet rather than base64 bytes, so the caller gets tables directly, without
    ''' a decoding step.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public SaleOrderDataListWithoutTrackablesResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaleOrderDataListWithoutTrackablesResult As System.Data.DataSet)
        MyBase.New
        Me.SaleOrderDataListWithoutTrackablesResult = SaleOrderDataListWithoutTrackablesResult
    End Sub
End Class

''' <summary>
''' Request for the primary retail initialisation data, keyed by employee, site, application and
''' dealer code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InitialisationRetailPrimaryByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class InitialisationRetailPrimaryByteListRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer
    
    ''' <summary>
    ''' The element name is ApplicationId, spelled as the field stands. Changing its case would
    ''' change the element the service reads.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ApplicationId As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills the four members in Order 0 to 3.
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
''' Reply carrying the primary initialisation data as base64 bytes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InitialisationRetailPrimaryByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class InitialisationRetailPrimaryByteListResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public InitialisationRetailPrimaryByteListResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal InitialisationRetailPrimaryByteListResult() As Byte)
        MyBase.New
        Me.InitialisationRetailPrimaryByteListResult = InitialisationRetailPrimaryByteListResult
    End Sub
End Class

''' <summary>
''' The secondary initialisation request has the same four members and Order values as the primary
''' one. Only its wrapper name differs, so the two are told apart by that string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InitialisationRetailSecondaryByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class InitialisationRetailSecondaryByteListRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ApplicationId As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.EmployeeID = EmployeeID
        Me.SiteID = SiteID
        Me.ApplicationId = ApplicationId
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' Reply carrying the secondary initialisation data as base64 bytes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="InitialisationRetailSecondaryByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class InitialisationRetailSecondaryByteListResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public InitialisationRetailSecondaryByteListResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal InitialisationRetailSecondaryByteListResult() As Byte)
        MyBase.New
        Me.InitialisationRetailSecondaryByteListResult = InitialisationRetailSecondaryByteListResult
    End Sub
End Class

''' <summary>
''' Request for database updates. Unlike the sale and initialisation classes, it has no
''' EditorBrowsable attribute, so it shows in IntelliSense by default.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DBReadNewUpdates", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DBReadNewUpdatesRequest
    
    ''' <summary>
    ''' intCurrentVersion is sent but never returned. intLatestVersion and
    ''' strLatestVersionDescription are sent here and also come back in the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public intCurrentVersion As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public intLatestVersion As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strLatestVersionDescription As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal intCurrentVersion As Integer, ByVal intLatestVersion As Integer, ByVal strLatestVersionDescription As String)
        MyBase.New
        Me.intCurrentVersion = intCurrentVersion
        Me.intLatestVersion = intLatestVersion
        Me.strLatestVersionDescription = strLatestVersionDescription
    End Sub
End Class

''' <summary>
''' Reply returning a string array along with the latest version number and its description.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DBReadNewUpdatesResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DBReadNewUpdatesResponse
    
    ''' <summary>
    ''' A String array with no DataType attribute, so each entry is serialized as a plain string
    ''' element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public DBReadNewUpdatesResult() As String
    
    ''' <summary>
    ''' The latest version and its description also appear in the request at Order 1 and 2. Here
    ''' they are the service's returned values.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public intLatestVersion As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public strLatestVersionDescription As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DBReadNewUpdatesResult() As String, ByVal intLatestVersion As Integer, ByVal strLatestVersionDescription As String)
        MyBase.New
        Me.DBReadNewUpdatesResult = DBReadNewUpdatesResult
        Me.intLatestVersion = intLatestVersion
        Me.strLatestVersionDescription = strLatestVersionDescription
    End Sub
End Class

''' <summary>
''' Request asking whether a database update is available. It sends a mandatory flag and the dealer
''' code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DBUpdateAvailable", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DBUpdateAvailableRequest
    
    ''' <summary>
    ''' bIsMandatory goes first at Order 0, and strDealerCode follows at Order 1.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public bIsMandatory As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public strDealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Copies both arguments into their fields. The Me. prefix keeps the parameters from shadowing
    ''' the fields.
    ''' </summary>
    Public Sub New(ByVal bIsMandatory As Boolean, ByVal strDealerCode As String)
        MyBase.New
        Me.bIsMandatory = bIsMandatory
        Me.strDealerCode = strDealerCode
    End Sub
End Class
