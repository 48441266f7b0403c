''' <summary>
''' Defines wrapped SOAP message contracts for calls to the wsMain operations whose names appear in
''' the wrapper attributes, with a request class and a reply class for each call. Each request class
''' holds the call's arguments as public fields. The MessageBodyMember Order value on each field
''' fixes where its element sits inside a wrapper element named by the class's MessageContract. Each
''' reply class holds one byte array that travels as base64 text. A caller can fill a request
''' through its full constructor or its fields, and the serializer writes the elements in Order
''' sequence. On the way back, the serializer creates the reply through the parameterless
''' constructor and sets its single field. The classes do not call each other or share state; they
''' pair only by wrapper name, where the reply wrapper is the operation name followed by Response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnSaleOrderSaveWithTransactionResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DealerReturnSaleOrderSaveWithTransactionResponse
    
    ''' <summary>
    ''' This field carries the whole reply payload. The base64Binary data type makes the XML
    ''' serializer write the array as base64 text, so a 3-byte array travels as 4 characters and a
    ''' 4-byte array as 8 characters, two of them padding. With Order 0 as the only body member, the
    ''' wrapper element contains just this one child.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public DealerReturnSaleOrderSaveWithTransactionResult As Byte()
    
    ''' <summary>
    ''' The XML serializer needs a public parameterless constructor to create the reply before it
    ''' sets the field. Until the field is set, the result stays Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets the reply be built directly from an existing payload without going through
    ''' deserialization.
    ''' </summary>
    Public Sub New(ByVal DealerReturnSaleOrderSaveWithTransactionResult As Byte())
        MyBase.New
        ' Stores the caller's array reference rather than a copy, so later writes through the
        ' caller's variable are seen in this message.
        Me.DealerReturnSaleOrderSaveWithTransactionResult = DealerReturnSaleOrderSaveWithTransactionResult
    End Sub
End Class

''' <summary>
''' The wrapper name omits the class's Request suffix, so the element on the wire is named after the
''' operation. Renaming the class leaves the message unchanged, but editing WrapperName or
''' WrapperNamespace changes what is sent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnSaleOrderSaveWithTransactionByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DealerReturnSaleOrderSaveWithTransactionByteRequest
    
    ''' <summary>
    ''' The first body element is the byte payload, encoded as base64 in the same way as the reply
    ''' payloads. No code here checks or interprets its contents.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public dsByteChanges As Byte()
    
    ''' <summary>
    ''' Orders 1 through 6 follow the payload, and the element sequence on the wire follows these
    ''' values. Renumbering them, or inserting a member between them, changes the message layout.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public CompleteOrder As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public GetInvoiceData As Boolean
    
    ''' <summary>
    ''' WorkstationID comes after the two flags at Order 5, not next to SiteID and EmployeeID, so
    ''' building this message positionally needs care.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public WorkstationID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' Any field left unset keeps its default: 0 for the three integers, False for both flags, and
    ''' Nothing for the array and the dealer code.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameters run in Order sequence, from dsByteChanges at 0 to strDealerCode at 6, so a
    ''' positional call lines up with the element order on the wire.
    ''' </summary>
    Public Sub New(ByVal dsByteChanges As Byte(), ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal CompleteOrder As Boolean, ByVal GetInvoiceData As Boolean, ByVal WorkstationID As Integer, ByVal strDealerCode As String)
        MyBase.New
        Me.dsByteChanges = dsByteChanges
        Me.SiteID = SiteID
        Me.EmployeeID = EmployeeID
        Me.CompleteOrder = CompleteOrder
        Me.GetInvoiceData = GetInvoiceData
        Me.WorkstationID = WorkstationID
        Me.strDealerCode = strDealerCode
    End Sub
End Class

''' <summary>
''' This reply differs from the earlier one only by Byte in its wrapper and field names. Code
''' reading the result must use the field that matches the request actually sent, or it will find
''' Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnSaleOrderSaveWithTransactionByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class DealerReturnSaleOrderSaveWithTransactionByteResponse
    
    ''' <summary>
    ''' Like every reply here, this holds a single base64-encoded array at Order 0. Its bytes are
    ''' passed through without any interpretation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public DealerReturnSaleOrderSaveWithTransactionByteResult As Byte()
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DealerReturnSaleOrderSaveWithTransactionByteResult As Byte())
        MyBase.New
        Me.DealerReturnSaleOrderSaveWithTransactionByteResult = DealerReturnSaleOrderSaveWithTransactionByteResult
    End Sub
End Class

''' <summary>
''' This request has twelve members, Order 0 to 11. The pivot request further down repeats these
''' twelve names at the same Order values, but it is a separate declaration, so editing one class
''' does not change the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleHandsetTariffMatrixByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleHandsetTariffMatrixByteListRequest
    
    ''' <summary>
    ''' Seven integer identifiers take Orders 0 through 6, ending with ManufactureID. An unset one
    ''' goes out as 0, because Integer fields cannot be Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CountryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public NetworkID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ServiceProviderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public ConnectionTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public BusinessTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public ManufactureID As Integer
    
    ''' <summary>
    ''' The Boolean at Order 7 splits the integer block from the two strings at Orders 8 and 9.
    ''' Unset flags are sent as False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public bDisplayGP As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public sCurrencySymbol As String
    
    ''' <summary>
    ''' Here the dealer code uses the element name strDealerCode. The return-reject and
    ''' manager-search requests use DealerCode instead, so the two names are not interchangeable.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public bAllowNonSaleStaffCommission As Boolean
    
    ''' <summary>
    ''' This is the last member of the request, at Order 11. The field name is also the element
    ''' name, so renaming this field changes the element the service receives.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public bOverrideHansetTariffRestriction As Boolean
    
    ''' <summary>
    ''' Needed by the serializer, and leaves every field at its default until it is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The twelve parameters follow Order 0 to 11. Swapping two arguments of the same type, such as
    ''' two of the integer IDs, still compiles but puts the values in the wrong elements.
    ''' </summary>
    Public Sub New(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean, ByVal bOverrideHansetTariffRestriction As Boolean)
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
        Me.bOverrideHansetTariffRestriction = bOverrideHansetTariffRestriction
    End Sub
End Class

''' <summary>
''' This reply pairs with the wrapper name SaleHandsetTariffMatrixByteList. Its single field name
''' also forms the element name, and it ends with Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleHandsetTariffMatrixByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleHandsetTariffMatrixByteListResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleHandsetTariffMatrixByteListResult As Byte()
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaleHandsetTariffMatrixByteListResult As Byte())
        MyBase.New
        Me.SaleHandsetTariffMatrixByteListResult = SaleHandsetTariffMatrixByteListResult
    End Sub
End Class

''' <summary>
''' This request keeps all twelve members of SaleHandsetTariffMatrixByteListRequest at the same
''' Orders and appends three more at Orders 12 to 14. That means the first twelve elements of both
''' messages appear in the same sequence.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="HandsetTariffMatrixListForPivot", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class HandsetTariffMatrixListForPivotRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CountryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public NetworkID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ServiceProviderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public ConnectionTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public BusinessTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public ManufactureID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public bDisplayGP As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public sCurrencySymbol As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public strDealerCode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public bAllowNonSaleStaffCommission As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public bOverrideHansetTariffRestriction As Boolean
    
    ''' <summary>
    ''' Orders 12 and 13 add two flags after the shared block. An unset flag goes out as False, not
    ''' as an omitted element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
    Public bIsInMatrix As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
    Public bIsInHandsetTariffRestriction As Boolean
    
    ''' <summary>
    ''' EmployeeID is last here, at Order 14. In the return-order request it sits at Order 2, so its
    ''' position depends on which message is being built.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
    Public EmployeeID As Integer
    
    ''' <summary>
    ''' Leaves all fifteen fields at their defaults for the serializer or for field-by-field setup.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The fifteen parameters mirror Orders 0 to 14. The three flags at positions 11 to 13 are all
    ''' Boolean, so a misordered call compiles silently.
    ''' </summary>
    Public Sub New(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal bAllowNonSaleStaffCommission As Boolean, ByVal bOverrideHansetTariffRestriction As Boolean, ByVal bIsInMatrix As Boolean, ByVal bIsInHandsetTariffRestriction As Boolean, ByVal EmployeeID As Integer)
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
        Me.bOverrideHansetTariffRestriction = bOverrideHansetTariffRestriction
        Me.bIsInMatrix = bIsInMatrix
        Me.bIsInHandsetTariffRestriction = bIsInHandsetTariffRestriction
        Me.EmployeeID = EmployeeID
    End Sub
End Class

''' <summary>
''' This is the reply for the pivot request. As with the other replies, its content is one byte
''' array with no structure declared in this class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="HandsetTariffMatrixListForPivotResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class HandsetTariffMatrixListForPivotResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public HandsetTariffMatrixListForPivotResult As Byte()
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal HandsetTariffMatrixListForPivotResult As Byte())
        MyBase.New
        Me.HandsetTariffMatrixListForPivotResult = HandsetTariffMatrixListForPivotResult
    End Sub
End Class

''' <summary>
''' Shares Orders 0 to 9 with the matrix list request. Order 10, however, is SupplierID, Order 11 is
''' bAllowNonSaleStaffCommission, and there is no bOverrideHansetTariffRestriction member. Copying
''' values across from the other request by Order number would therefore put them into different
''' fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleHandsetTariffMatrixByteListWithSupplier", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleHandsetTariffMatrixByteListWithSupplierRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public CountryID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public SiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public NetworkID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public ServiceProviderID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public ConnectionTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public BusinessTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public ManufactureID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public bDisplayGP As Boolean
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
    Public sCurrencySymbol As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
    Public strDealerCode As String
    
    ''' <summary>
    ''' SupplierID takes Order 10, which the plain matrix request gives to
    ''' bAllowNonSaleStaffCommission. This is why that flag moves to Order 11 here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
    Public SupplierID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
    Public bAllowNonSaleStaffCommission As Boolean
    
    ''' <summary>
    ''' Leaves SupplierID at 0 and every other field at its default until it is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The SupplierID parameter comes before the commission flag, matching Orders 10 and 11. This
    ''' order differs from the constructor tail of the plain matrix request.
    ''' </summary>
    Public Sub New(ByVal CountryID As Integer, ByVal SiteID As Integer, ByVal NetworkID As Integer, ByVal ServiceProviderID As Integer, ByVal ConnectionTypeID As Integer, ByVal BusinessTypeID As Integer, ByVal ManufactureID As Integer, ByVal bDisplayGP As Boolean, ByVal sCurrencySymbol As String, ByVal strDealerCode As String, ByVal SupplierID As Integer, ByVal bAllowNonSaleStaffCommission As Boolean)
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
        Me.SupplierID = SupplierID
        Me.bAllowNonSaleStaffCommission = bAllowNonSaleStaffCommission
    End Sub
End Class

''' <summary>
''' This reply pairs by wrapper name with the supplier variant of the matrix list. It carries one
''' base64 payload at Order 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleHandsetTariffMatrixByteListWithSupplierResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleHandsetTariffMatrixByteListWithSupplierResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleHandsetTariffMatrixByteListWithSupplierResult As Byte()
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaleHandsetTariffMatrixByteListWithSupplierResult As Byte())
        MyBase.New
        Me.SaleHandsetTariffMatrixByteListWithSupplierResult = SaleHandsetTariffMatrixByteListWithSupplierResult
    End Sub
End Class

''' <summary>
''' This request has five members and no byte payload. ChannelID and EmployeeID lead at Orders 0 and
''' 1, followed by three strings at Orders 2 to 4.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ReturnRejectItemsForManager", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ReturnRejectItemsForManagerRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public ChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public DealerCode As String
    
    ''' <summary>
    ''' SaleOrderRef and CustomerDealerName are strings at Orders 3 and 4. Unlike the integer
    ''' fields, they are Nothing when unset.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public SaleOrderRef As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public CustomerDealerName As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameters follow Order 0 to 4. The last three are all strings, so swapping them
    ''' compiles but sends each value under the wrong element name.
    ''' </summary>
    Public Sub New(ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String, ByVal SaleOrderRef As String, ByVal CustomerDealerName As String)
        MyBase.New
        Me.ChannelID = ChannelID
        Me.EmployeeID = EmployeeID
        Me.DealerCode = DealerCode
        Me.SaleOrderRef = SaleOrderRef
        Me.CustomerDealerName = CustomerDealerName
    End Sub
End Class

''' <summary>
''' The reply for the reject-items request carries its result only as base64 bytes at Order 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ReturnRejectItemsForManagerResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class ReturnRejectItemsForManagerResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public ReturnRejectItemsForManagerResult As Byte()
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ReturnRejectItemsForManagerResult As Byte())
        MyBase.New
        Me.ReturnRejectItemsForManagerResult = ReturnRejectItemsForManagerResult
    End Sub
End Class

''' <summary>
''' This is the base form of the three manager search requests. Orders 0 to 3 (iSiteID,
''' iOrderStatusID, ChannelID and EmployeeID) are the same in all three, and here DealerCode is
''' Order 4.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchForManagerByteRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iOrderStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public EmployeeID As Integer
    
    ''' <summary>
    ''' DealerCode is Order 4 only in this request. The WithType and Improved variants move it to
    ''' Order 5 to make room for iSaleOrderTypeID.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public DealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameters follow Order 0 to 4. The first four are integers, so their relative order
    ''' must match the field Orders exactly.
    ''' </summary>
    Public Sub New(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal DealerCode As String)
        MyBase.New
        Me.iSiteID = iSiteID
        Me.iOrderStatusID = iOrderStatusID
        Me.ChannelID = ChannelID
        Me.EmployeeID = EmployeeID
        Me.DealerCode = DealerCode
    End Sub
End Class

''' <summary>
''' This reply pairs by wrapper name with the base manager search. It holds one base64 payload.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchForManagerByteResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleOrderSearchForManagerByteResult As Byte()
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaleOrderSearchForManagerByteResult As Byte())
        MyBase.New
        Me.SaleOrderSearchForManagerByteResult = SaleOrderSearchForManagerByteResult
    End Sub
End Class

''' <summary>
''' This request is the same as the base search except that iSaleOrderTypeID is inserted at Order 4,
''' which pushes DealerCode to Order 5.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerByteWithType", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchForManagerByteWithTypeRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iOrderStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public EmployeeID As Integer
    
    ''' <summary>
    ''' The inserted type filter is sent as 0 when unset, just like the other integer members.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public iSaleOrderTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public DealerCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameters follow Order 0 to 5, with iSaleOrderTypeID placed before DealerCode.
    ''' </summary>
    Public Sub New(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String)
        MyBase.New
        Me.iSiteID = iSiteID
        Me.iOrderStatusID = iOrderStatusID
        Me.ChannelID = ChannelID
        Me.EmployeeID = EmployeeID
        Me.iSaleOrderTypeID = iSaleOrderTypeID
        Me.DealerCode = DealerCode
    End Sub
End Class

''' <summary>
''' This reply pairs with the WithType search and carries one base64 payload at Order 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerByteWithTypeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchForManagerByteWithTypeResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
    Public SaleOrderSearchForManagerByteWithTypeResult As Byte()
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaleOrderSearchForManagerByteWithTypeResult As Byte())
        MyBase.New
        Me.SaleOrderSearchForManagerByteWithTypeResult = SaleOrderSearchForManagerByteWithTypeResult
    End Sub
End Class

''' <summary>
''' This request repeats the WithType members at the same Orders 0 to 5 and appends
''' iWithSaleOrderValue at Order 6 and sProductCode at Order 7. As a result, a WithType message's
''' element sequence is a prefix of this one's.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForManagerImprovedByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaleOrderSearchForManagerImprovedByteRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
    Public iSiteID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
    Public iOrderStatusID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
    Public ChannelID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
    Public EmployeeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
    Public iSaleOrderTypeID As Integer
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
    Public DealerCode As String
    
    ''' <summary>
    ''' This member is an Integer, not a Boolean, and the constructor passes on whatever value it
    ''' receives with no range check.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
    Public iWithSaleOrderValue As Integer
    
    ''' <summary>
    ''' sProductCode is the last member, at Order 7. It is Nothing unless it is set.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
    Public sProductCode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The eight parameters follow Order 0 to 7, with the two appended members last, so existing
    ''' WithType argument lists carry over unchanged in their first six positions.
    ''' </summary>
    Public Sub New(ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal ChannelID As Integer, ByVal EmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal DealerCode As String, ByVal iWithSaleOrderValue As Integer, ByVal sProductCode As String)
        MyBase.New
        Me.iSiteID = iSiteID
        Me.iOrderStatusID = iOrderStatusID
        Me.ChannelID = ChannelID
        Me.EmployeeID = EmployeeID
        Me.iSaleOrderTypeID = iSaleOrderTypeID
        Me.DealerCode = DealerCode
        Me.iWithSaleOrderValue = iWithSaleOrderValue
        Me.sProductCode = sProductCode
    End Sub
End Class
