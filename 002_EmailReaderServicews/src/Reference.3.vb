
''' <summary>
''' Defines wrapped SOAP message classes for nine operations of one web service, in request and
''' reply pairs matched by wrapper names such as CustomizableReportList and
''' CustomizableReportListResponse. A caller fills a request through its field-setting constructor
''' or by assigning the public fields. The service framework then writes each field as a child
''' element of the wrapper, in the sequence set by its Order value, and reads the reply into the
''' paired response class. Every request carries strDealerCode, and every response holds one result
''' field: either a DataSet or a byte array sent as base64 text. The classes hold no logic and share
''' no state.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkIntegrationCreditCheckListByID", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class NetworkIntegrationCreditCheckListByID
	
	''' <summary>
	''' Order sets this element's position inside the wrapper, so this field is written first and
	''' strDealerCode second. Reordering or renumbering the Order values changes the message the
	''' service receives, so they must stay in step with the service's contract.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public NetworkIntegCreditCheckID As Integer
	
	''' <summary>
	''' Elements are matched by both name and namespace, so this Namespace has to equal the wrapper
	''' namespace used by the service for the field to be read or written as part of this operation.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
	Public strDealerCode As String
	
	''' <summary>
	''' Leaves NetworkIntegCreditCheckID at 0 and strDealerCode at Nothing. A request sent without
	''' assigning them carries those defaults.
	''' </summary>
	Public Sub New()
		' There is no Inherits clause, so this calls Object's constructor.
		MyBase.New
	End Sub
	
	''' <summary>
	''' Each parameter has the same name as its field, so Me. is required on the left side. A bare
	''' name would resolve to the parameter and assign it to itself, leaving the field at its
	''' default.
	''' </summary>
	Public Sub New(ByVal NetworkIntegCreditCheckID As Integer, ByVal strDealerCode As String)
		MyBase.New
		Me.NetworkIntegCreditCheckID = NetworkIntegCreditCheckID
		Me.strDealerCode = strDealerCode
	End Sub
End Class

''' <summary>
''' The class name is never sent; the reply element is matched through WrapperName. The class can
''' therefore be renamed without effect, but changing WrapperName or WrapperNamespace stops the
''' service's reply from being read into it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkIntegrationCreditCheckListByIDResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class NetworkIntegrationCreditCheckListByID1
	
	''' <summary>
	''' The whole result arrives as one DataSet, which carries its table schema along with the rows.
	''' Callers reach tables and columns by name, because this class has no typed members for them.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public NetworkIntegrationCreditCheckListByIDResult As Global.System.Data.DataSet
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Stores the DataSet reference itself rather than a copy. The caller and this message share
	''' one object, so later changes to the DataSet are visible through the field.
	''' </summary>
	Public Sub New(ByVal NetworkIntegrationCreditCheckListByIDResult As Global.System.Data.DataSet)
		MyBase.New
		Me.NetworkIntegrationCreditCheckListByIDResult = NetworkIntegrationCreditCheckListByIDResult
	End Sub
End Class

''' <summary>
''' Sends customer, network and phone details plus a connection type and the dealer code. Its five
''' members take Order 0 to 4, which is also the constructor's parameter order.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkIntegrationCreditCheckListFilterByConnectionType", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class NetworkIntegrationCreditCheckListFilterByConnectionType
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public CustomerID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
	Public NetworkID As Integer
	
	''' <summary>
	''' PhoneNumber is a String, so its text, including any leading zeros, reaches the service as
	''' assigned.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
	Public PhoneNumber As String
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
	Public strDealerCode As String
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
	Public ConnectionType As Integer
	
	''' <summary>
	''' Leaves CustomerID, NetworkID and ConnectionType at 0 and both strings at Nothing.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Parameters follow the fields' Order values. Because CustomerID and NetworkID are both
	''' Integer, swapping them in a positional call still compiles and sends each value under the
	''' other element's name.
	''' </summary>
	Public Sub New(ByVal CustomerID As Integer, ByVal NetworkID As Integer, ByVal PhoneNumber As String, ByVal strDealerCode As String, ByVal ConnectionType As Integer)
		MyBase.New
		Me.CustomerID = CustomerID
		Me.NetworkID = NetworkID
		Me.PhoneNumber = PhoneNumber
		Me.strDealerCode = strDealerCode
		Me.ConnectionType = ConnectionType
	End Sub
End Class

''' <summary>
''' This reply is read through the wrapper name
''' NetworkIntegrationCreditCheckListFilterByConnectionTypeResponse. Like every reply class here, it
''' has a single member at Order 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkIntegrationCreditCheckListFilterByConnectionTypeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class NetworkIntegrationCreditCheckListFilterByConnectionType1
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public NetworkIntegrationCreditCheckListFilterByConnectionTypeResult As Global.System.Data.DataSet
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' As with the other DataSet replies, this keeps the caller's DataSet reference rather than a
	''' copy.
	''' </summary>
	Public Sub New(ByVal NetworkIntegrationCreditCheckListFilterByConnectionTypeResult As Global.System.Data.DataSet)
		MyBase.New
		Me.NetworkIntegrationCreditCheckListFilterByConnectionTypeResult = NetworkIntegrationCreditCheckListFilterByConnectionTypeResult
	End Sub
End Class

''' <summary>
''' The wrapper name stays CustomizableReportList while the class name carries a Request suffix.
''' Only the wrapper name and namespace reach the wire.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomizableReportList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CustomizableReportListRequest
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public sTemplateName As String
	
	''' <summary>
	''' An XmlElementAttribute with IsNullable set to true makes a value of Nothing go out as an
	''' element marked xsi:nil instead of being left out, so the element is present whether or not
	''' it has a value.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1),  _
	System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
	Public CustomizableReportTypeID As System.Nullable(Of Integer)
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2),  _
	System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
	Public CustomizableReportDocTypeID As System.Nullable(Of Integer)
	
	''' <summary>
	''' bDefault has three states: True, False, or no value, which is sent as nil. The plain Boolean
	''' fields in the other requests can only carry True or False.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3),  _
	System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
	Public bDefault As System.Nullable(Of Boolean)
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
	Public strDealerCode As String
	
	''' <summary>
	''' Leaves the three Nullable fields without a value, so they are sent as nil elements, and
	''' leaves both strings at Nothing.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Nullable parameters accept plain Integer or Boolean values through widening, or Nothing for
	''' no value. For example, passing 5 for CustomizableReportTypeID stores a Nullable whose
	''' HasValue is True and whose Value is 5.
	''' </summary>
	Public Sub New(ByVal sTemplateName As String, ByVal CustomizableReportTypeID As System.Nullable(Of Integer), ByVal CustomizableReportDocTypeID As System.Nullable(Of Integer), ByVal bDefault As System.Nullable(Of Boolean), ByVal strDealerCode As String)
		MyBase.New
		Me.sTemplateName = sTemplateName
		Me.CustomizableReportTypeID = CustomizableReportTypeID
		Me.CustomizableReportDocTypeID = CustomizableReportDocTypeID
		Me.bDefault = bDefault
		Me.strDealerCode = strDealerCode
	End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CustomizableReportListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class CustomizableReportListResponse
	
	''' <summary>
	''' The reply's only member; a DataSet, as in the credit check replies.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public CustomizableReportListResult As Global.System.Data.DataSet
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal CustomizableReportListResult As Global.System.Data.DataSet)
		MyBase.New
		Me.CustomizableReportListResult = CustomizableReportListResult
	End Sub
End Class

''' <summary>
''' Sends a site number, a Date and the dealer code, and gets back a byte array instead of a
''' DataSet.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetLatestInventoryAndTrackableItems", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetLatestInventoryAndTrackableItemsRequest
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public iSiteID As Integer
	
	''' <summary>
	''' Date is a value type, so if this is left unassigned it holds Date.MinValue, the earliest
	''' Date value, and the element carries that.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
	Public LastRefreshedDate As Date
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
	Public strDealerCode As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Assigns all three fields; the parameters share the fields' names, hence Me.
	''' </summary>
	Public Sub New(ByVal iSiteID As Integer, ByVal LastRefreshedDate As Date, ByVal strDealerCode As String)
		MyBase.New
		Me.iSiteID = iSiteID
		Me.LastRefreshedDate = LastRefreshedDate
		Me.strDealerCode = strDealerCode
	End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetLatestInventoryAndTrackableItemsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetLatestInventoryAndTrackableItemsResponse
	
	''' <summary>
	''' The base64Binary data type writes the bytes as base64 text inside the element. Every 3 bytes
	''' become 4 characters, padded up, so a 10-byte result takes 4 × ceil(10 / 3) = 16 characters.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
	System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
	Public GetLatestInventoryAndTrackableItemsResult() As Byte
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Keeps the array reference that was passed in. Arrays are reference types and are not copied
	''' here, so changing the caller's array afterwards changes this message's content.
	''' </summary>
	Public Sub New(ByVal GetLatestInventoryAndTrackableItemsResult() As Byte)
		MyBase.New
		Me.GetLatestInventoryAndTrackableItemsResult = GetLatestInventoryAndTrackableItemsResult
	End Sub
End Class

''' <summary>
''' Carries two byte-array payloads, sale flags, login site, employee and workstation numbers, and
''' the dealer code: eleven members at Order 0 to 10.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderRetailSaveAndReturnByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SaleOrderRetailSaveAndReturnByteRequest
	
	''' <summary>
	''' Sent as base64 text, which is about a third larger than the raw bytes; for example, 300
	''' bytes become 400 characters.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
	System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
	Public bytChanges() As Byte
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1),  _
	System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
	Public bytInvoiceChanges() As Byte
	
	''' <summary>
	''' bIsLayawaySale and bIsSaleReturn are separate Booleans, and this class places no rule on how
	''' they combine. Any such rule lies outside this message.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
	Public bIsLayawaySale As Boolean
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
	Public bIsSaleReturn As Boolean
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
	Public iLoginSiteID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
	Public iLoginEmployeeID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
	Public iWorkstationID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
	Public bSettleCreditNoteWithOutstandingCredit As Boolean
	
	''' <summary>
	''' A plain Integer, so it cannot be sent as nil; when left unset, it goes out as 0.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
	Public iOriginalSaleOrderIDForReturnSale As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
	Public bCalculateStaffCommission As Boolean
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
	Public strDealerCode As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Eleven positional parameters, several of the same type in a row. Booleans such as
	''' bIsLayawaySale and bIsSaleReturn can be swapped without a compile error, so named arguments
	''' make calls easier to check.
	''' </summary>
	Public Sub New(ByVal bytChanges() As Byte, ByVal bytInvoiceChanges() As Byte, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String)
		MyBase.New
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
''' The reply to the byte-returning save: one byte array at Order 0, sent as base64 text.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderRetailSaveAndReturnByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SaleOrderRetailSaveAndReturnByteResponse
	
	''' <summary>
	''' The bytes are carried as base64 text, like the request's two payloads.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
	System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
	Public SaleOrderRetailSaveAndReturnByteResult() As Byte
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal SaleOrderRetailSaveAndReturnByteResult() As Byte)
		MyBase.New
		Me.SaleOrderRetailSaveAndReturnByteResult = SaleOrderRetailSaveAndReturnByteResult
	End Sub
End Class

''' <summary>
''' The first eleven members match SaleOrderRetailSaveAndReturnByteRequest in name and Order 0 to
''' 10. bPopulateInvoiceDetails and bPopulateInvoicePayments follow at 11 and 12, and the reply is a
''' DataSet instead of a byte array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderRetailSaveAndReturnMinimum", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SaleOrderRetailSaveAndReturnMinimumRequest
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
	System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
	Public bytChanges() As Byte
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1),  _
	System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
	Public bytInvoiceChanges() As Byte
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
	Public bIsLayawaySale As Boolean
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
	Public bIsSaleReturn As Boolean
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
	Public iLoginSiteID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
	Public iLoginEmployeeID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
	Public iWorkstationID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
	Public bSettleCreditNoteWithOutstandingCredit As Boolean
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
	Public iOriginalSaleOrderIDForReturnSale As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
	Public bCalculateStaffCommission As Boolean
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
	Public strDealerCode As String
	
	''' <summary>
	''' These two flags take the next Order numbers after strDealerCode, so the first eleven
	''' elements keep the same positions as in the byte-returning request.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
	Public bPopulateInvoiceDetails As Boolean
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
	Public bPopulateInvoicePayments As Boolean
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Thirteen parameters; the two extra flags come after strDealerCode, matching their Order
	''' values 11 and 12.
	''' </summary>
	Public Sub New(ByVal bytChanges() As Byte, ByVal bytInvoiceChanges() As Byte, ByVal bIsLayawaySale As Boolean, ByVal bIsSaleReturn As Boolean, ByVal iLoginSiteID As Integer, ByVal iLoginEmployeeID As Integer, ByVal iWorkstationID As Integer, ByVal bSettleCreditNoteWithOutstandingCredit As Boolean, ByVal iOriginalSaleOrderIDForReturnSale As Integer, ByVal bCalculateStaffCommission As Boolean, ByVal strDealerCode As String, ByVal bPopulateInvoiceDetails As Boolean, ByVal bPopulateInvoicePayments As Boolean)
		MyBase.New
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
		Me.bPopulateInvoiceDetails = bPopulateInvoiceDetails
		Me.bPopulateInvoicePayments = bPopulateInvoicePayments
	End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderRetailSaveAndReturnMinimumResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class SaleOrderRetailSaveAndReturnMinimumResponse
	
	''' <summary>
	''' Unlike the byte-returning variant's reply, this result arrives as a DataSet.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public SaleOrderRetailSaveAndReturnMinimumResult As Global.System.Data.DataSet
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal SaleOrderRetailSaveAndReturnMinimumResult As Global.System.Data.DataSet)
		MyBase.New
		Me.SaleOrderRetailSaveAndReturnMinimumResult = SaleOrderRetailSaveAndReturnMinimumResult
	End Sub
End Class

''' <summary>
''' A search request with seventeen members at Order 0 to 16: eight Strings, six Integers, one
''' Boolean and two Dates. The reply is a byte array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetSaleOrderListForPO", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetSaleOrderListForPORequest
	
	''' <summary>
	''' The field name serves as the element name, so renaming this field changes the message unless
	''' an explicit Name is added to the attribute.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public sCustomerOrderReferenece As String
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
	Public iSaleOrderStatusID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
	Public sInvoiceReference As String
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
	Public sCustomerName As String
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
	Public bStartWith As Boolean
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
	Public sNote As String
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
	Public sPostCode As String
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
	Public sCustomerCode As String
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
	Public iChannelID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
	Public iSupplierResponseStatus As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
	Public sProductCode As String
	
	''' <summary>
	''' dtFromDate and dtToDate are plain Dates with no nil option. A caller that leaves one unset
	''' sends Date.MinValue, the earliest Date value.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
	Public dtFromDate As Date
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
	Public dtToDate As Date
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
	Public iEmployeeID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
	Public iSaleOrderTypeID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
	Public iSiteID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
	Public strDealerCode As String
	
	''' <summary>
	''' Leaves the eight Strings at Nothing, the six Integers at 0, bStartWith at False and both
	''' Dates at Date.MinValue.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Seventeen parameters in Order 0 to 16. With eight String parameters, an argument placed one
	''' slot off still compiles and goes out under the wrong element.
	''' </summary>
	Public Sub New(ByVal sCustomerOrderReferenece As String, ByVal iSaleOrderStatusID As Integer, ByVal sInvoiceReference As String, ByVal sCustomerName As String, ByVal bStartWith As Boolean, ByVal sNote As String, ByVal sPostCode As String, ByVal sCustomerCode As String, ByVal iChannelID As Integer, ByVal iSupplierResponseStatus As Integer, ByVal sProductCode As String, ByVal dtFromDate As Date, ByVal dtToDate As Date, ByVal iEmployeeID As Integer, ByVal iSaleOrderTypeID As Integer, ByVal iSiteID As Integer, ByVal strDealerCode As String)
		MyBase.New
		Me.sCustomerOrderReferenece = sCustomerOrderReferenece
		Me.iSaleOrderStatusID = iSaleOrderStatusID
		Me.sInvoiceReference = sInvoiceReference
		Me.sCustomerName = sCustomerName
		Me.bStartWith = bStartWith
		Me.sNote = sNote
		Me.sPostCode = sPostCode
		Me.sCustomerCode = sCustomerCode
		Me.iChannelID = iChannelID
		Me.iSupplierResponseStatus = iSupplierResponseStatus
		Me.sProductCode = sProductCode
		Me.dtFromDate = dtFromDate
		Me.dtToDate = dtToDate
		Me.iEmployeeID = iEmployeeID
		Me.iSaleOrderTypeID = iSaleOrderTypeID
		Me.iSiteID = iSiteID
		Me.strDealerCode = strDealerCode
	End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetSaleOrderListForPOResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class GetSaleOrderListForPOResponse
	
	''' <summary>
	''' A byte array reply sent as base64 text, unlike the DataSet replies elsewhere.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
	System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
	Public GetSaleOrderListForPOResult() As Byte
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal GetSaleOrderListForPOResult() As Byte)
		MyBase.New
		Me.GetSaleOrderListForPOResult = GetSaleOrderListForPOResult
	End Sub
End Class

''' <summary>
''' Takes a site, the logged-in employee, the dealer code and a Date range, and returns a byte
''' array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListCallsWithOutAudiosByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListCallsWithOutAudiosByteRequest
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public iSiteID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
	Public iLogedInEmployeeID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
	Public strDealerCode As String
	
	''' <summary>
	''' Here the Date range follows strDealerCode, at Order 3 and 4.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
	Public dtFromDate As Date
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
	Public dtToDate As Date
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' The parameter order differs from GetSaleOrderListForPORequest: strDealerCode comes before
	''' the two Dates, following this class's Order values 2, 3 and 4.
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

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ListCallsWithOutAudiosByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ListCallsWithOutAudiosByteResponse
	
	''' <summary>
	''' Carried as base64 text; each 3 bytes take 4 characters.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
	System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
	Public ListCallsWithOutAudiosByteResult() As Byte
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal ListCallsWithOutAudiosByteResult() As Byte)
		MyBase.New
		Me.ListCallsWithOutAudiosByteResult = ListCallsWithOutAudiosByteResult
	End Sub
End Class

''' <summary>
''' This class has no Request suffix, and its reply class is TaskList011. Only the WrapperName
''' values TaskList01 and TaskList01Response reach the wire.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TaskList01", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class TaskList01
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public AudienceID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
	Public Status As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
	Public strDealerCode As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Sets AudienceID, Status and strDealerCode in their Order sequence, 0 to 2.
	''' </summary>
	Public Sub New(ByVal AudienceID As Integer, ByVal Status As Integer, ByVal strDealerCode As String)
		MyBase.New
		Me.AudienceID = AudienceID
		Me.Status = Status
		Me.strDealerCode = strDealerCode
	End Sub
End Class

''' <summary>
''' The reply wrapper is TaskList01Response, while the class name is TaskList011. The class name can
''' change freely, but WrapperName cannot.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="TaskList01Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class TaskList011
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public TaskList01Result As Global.System.Data.DataSet
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Stores the given DataSet reference, so the caller and this message share the same object.
	''' </summary>
	Public Sub New(ByVal TaskList01Result As Global.System.Data.DataSet)
		MyBase.New
		Me.TaskList01Result = TaskList01Result
	End Sub
End Class
