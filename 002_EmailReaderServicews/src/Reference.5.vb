' Defines the request and reply message shapes that a client uses to call a remote SOAP service
' whose operations are named for mail-merge templates, campaigns, campaign prospects and lead
' imports. Each class is a wrapped message contract. Its public fields become child elements, in
' their Order values, inside one wrapper element whose name and namespace come from the class
' attribute. A request object is filled in and turned into a message body, and the reply body is
' read back into the matching response class. Fields such as iErrorCount, bUnallocated and
' intRecordCount appear in both a request and its response, so their values go out and come back.
' No class holds logic or shared state.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Reply body inside the GetTemplateDocumentResponse wrapper: a DataSet first, then a byte array.
''' The DataSet is written as its own XML schema plus data. Element names come from the field names
''' because no Name is given, so renaming either field would stop it matching the elements the
''' service sends. DebuggerStepThrough makes the debugger step over these constructors, as it does
''' on every class here.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetTemplateDocumentResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class GetTemplateDocumentResponse
	
	''' <summary>
	''' Order 0 puts this DataSet first inside the wrapper. It stays Nothing when the object is
	''' built with the parameterless constructor.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public GetTemplateDocumentResult As System.Data.DataSet
	
	''' <summary>
	''' Marked base64Binary, so the bytes travel as base64 text. Every 3 bytes become 4 characters,
	''' so a 300-byte array is sent as 400 characters.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1),  _
	 System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
	Public biteArray() As Byte
	
	''' <summary>
	''' Leaves GetTemplateDocumentResult and biteArray as Nothing, which is the starting state
	''' before any values are filled in.
	''' </summary>
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Stores both references as given. Neither the DataSet nor the array is copied, so later
	''' changes the caller makes to them still show up in this object.
	''' </summary>
	Public Sub New(ByVal GetTemplateDocumentResult As System.Data.DataSet, ByVal biteArray() As Byte)
		MyBase.New
		Me.GetTemplateDocumentResult = GetTemplateDocumentResult
		Me.biteArray = biteArray
	End Sub
End Class

''' <summary>
''' Request body inside the UpdateMailMergeDocument wrapper, with seven members at Order 0 to 6.
''' EditorBrowsable Advanced hides the type from IntelliSense under default editor settings, but
''' code can still use it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateMailMergeDocument", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class UpdateMailMergeDocumentRequest
	
	''' <summary>
	''' Order 0, so the template id is the first element in the body. With the parameterless
	''' constructor it is 0.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public iTemplateId As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
	Public sTemplateName As String
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
	Public sDescription As String
	
	''' <summary>
	''' The document bytes travel as base64 text at Order 3. A 2048-byte document becomes 2732
	''' characters, because 2048 bytes make 683 groups of 3 and each group gives 4 characters.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3),  _
	 System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
	Public bDocument() As Byte
	
	''' <summary>
	''' Set separately from bDocument. This class does not check that iDocLength matches
	''' bDocument.Length, so for a 2048-byte document the value 2048 has to be supplied on its own.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
	Public iDocLength As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
	Public intMailMergeTypeID As Integer
	
	''' <summary>
	''' Every request class in this file ends with strDealerCode as its last body member.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
	Public strDealerCode As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Parameter order matches Order 0 to 6, so an argument's position is its place in the body.
	''' Swapping two Integer arguments such as iDocLength and intMailMergeTypeID still compiles, but
	''' each value lands in the other element.
	''' </summary>
	Public Sub New(ByVal iTemplateId As Integer, ByVal sTemplateName As String, ByVal sDescription As String, ByVal bDocument() As Byte, ByVal iDocLength As Integer, ByVal intMailMergeTypeID As Integer, ByVal strDealerCode As String)
		MyBase.New
		Me.iTemplateId = iTemplateId
		Me.sTemplateName = sTemplateName
		Me.sDescription = sDescription
		Me.bDocument = bDocument
		Me.iDocLength = iDocLength
		Me.intMailMergeTypeID = intMailMergeTypeID
		Me.strDealerCode = strDealerCode
	End Sub
End Class

''' <summary>
''' Reply body inside the UpdateMailMergeDocumentResponse wrapper, carrying one Integer. If no value
''' is read into it, it stays at the default 0, and that cannot be told apart from a 0 the service
''' returned.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateMailMergeDocumentResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class UpdateMailMergeDocumentResponse
	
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
''' Request body inside the SaveCampaign wrapper: a DataSet, an error count and the dealer code.
''' iErrorCount also appears in SaveCampaignResponse, so the count sent here comes back from the
''' service as a separate value in the reply.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaveCampaign", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaveCampaignRequest
	
	''' <summary>
	''' The DataSet is written with its schema and rows as XML at Order 0. If it is Nothing, no
	''' DataSet content is sent.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public dsChanges As System.Data.DataSet
	
	''' <summary>
	''' Order 1 here, and Order 1 again in SaveCampaignResponse, where it sits after the result.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
	Public iErrorCount As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
	Public strDealerCode As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal dsChanges As System.Data.DataSet, ByVal iErrorCount As Integer, ByVal strDealerCode As String)
		MyBase.New
		Me.dsChanges = dsChanges
		Me.iErrorCount = iErrorCount
		Me.strDealerCode = strDealerCode
	End Sub
End Class

''' <summary>
''' Reply body inside the SaveCampaignResponse wrapper. Once read from the message,
''' SaveCampaignResult is a new DataSet object, separate from the dsChanges instance the request
''' held.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaveCampaignResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaveCampaignResponse
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public SaveCampaignResult As System.Data.DataSet
	
	''' <summary>
	''' The error count returned by the service. Callers read it from here, not from the request
	''' object, which this reply does not change.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
	Public iErrorCount As Integer
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal SaveCampaignResult As System.Data.DataSet, ByVal iErrorCount As Integer)
		MyBase.New
		Me.SaveCampaignResult = SaveCampaignResult
		Me.iErrorCount = iErrorCount
	End Sub
End Class

''' <summary>
''' Same layout as SaveCampaignRequest, except the first member is a byte array, not a DataSet.
''' Because the wrapper name is different, the service receives it as a separate operation. Nothing
''' here reads or checks the bytes.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaveCampaignCompressed", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaveCampaignCompressedRequest
	
	''' <summary>
	''' Sent as base64 text at Order 0. A Nothing array is left at its default, not turned into an
	''' empty payload by this class.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
	 System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
	Public arrData() As Byte
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
	Public iErrorCount As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
	Public strDealerCode As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal arrData() As Byte, ByVal iErrorCount As Integer, ByVal strDealerCode As String)
		MyBase.New
		Me.arrData = arrData
		Me.iErrorCount = iErrorCount
		Me.strDealerCode = strDealerCode
	End Sub
End Class

''' <summary>
''' Reply body inside the SaveCampaignCompressedResponse wrapper: a byte array result and the
''' returned error count, in that order.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SaveCampaignCompressedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class SaveCampaignCompressedResponse
	
	''' <summary>
	''' Received as base64 text and turned back into bytes. The contents are passed to the caller
	''' without being read here.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
	 System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
	Public SaveCampaignCompressedResult() As Byte
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
	Public iErrorCount As Integer
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal SaveCampaignCompressedResult() As Byte, ByVal iErrorCount As Integer)
		MyBase.New
		Me.SaveCampaignCompressedResult = SaveCampaignCompressedResult
		Me.iErrorCount = iErrorCount
	End Sub
End Class

''' <summary>
''' Request body inside the CampaignLookUpList wrapper, with 17 members at Order 0 to 16. The field
''' list matches CampaignProspectListRequest except for the first field, CampaignID here and
''' intCampaignId there. Element names follow field names, so the two bodies differ in that element
''' as well as in the wrapper name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CampaignLookUpList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CampaignLookUpListRequest
	
	''' <summary>
	''' The first element is named CampaignID. Renaming the field to match the sibling class would
	''' change the element the service receives.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public CampaignID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
	Public intProspectTypeID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
	Public intCallListAllocationDetailId As Integer
	
	''' <summary>
	''' The two strings at Order 3 and 4 are sent as given. This class does not split or check
	''' strCampaignProspectIdList.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
	Public strFreeTextSearch As String
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
	Public strCampaignProspectIdList As String
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
	Public intCampaignProspectStatusID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
	Public intAgeOver As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
	Public intTopRowCount As Integer
	
	''' <summary>
	''' bToday, bUseOwner, bProcessed and bUnallocated are all Booleans and default to False. An
	''' unset flag therefore goes out as False, not as missing.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
	Public bToday As Boolean
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
	Public bUseOwner As Boolean
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
	Public OwnerID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
	Public bProcessed As Boolean
	
	''' <summary>
	''' bUnallocated and intRecordCount also appear in CampaignLookUpListResponse, so their values
	''' go out here and the service's values come back in the reply.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
	Public bUnallocated As Boolean
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
	Public intRecordCount As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
	Public intSiteID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
	Public bDisplayOtherCampaigns As Boolean
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
	Public strDealerCode As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Seventeen positional parameters, many of the same type. Adjacent Integers such as intAgeOver
	''' and intTopRowCount, or adjacent Booleans such as bToday and bUseOwner, can be swapped
	''' without a compile error. Named arguments, for example intTopRowCount:=50, keep each value
	''' tied to its field.
	''' </summary>
	Public Sub New(ByVal CampaignID As Integer, ByVal intProspectTypeID As Integer, ByVal intCallListAllocationDetailId As Integer, ByVal strFreeTextSearch As String, ByVal strCampaignProspectIdList As String, ByVal intCampaignProspectStatusID As Integer, ByVal intAgeOver As Integer, ByVal intTopRowCount As Integer, ByVal bToday As Boolean, ByVal bUseOwner As Boolean, ByVal OwnerID As Integer, ByVal bProcessed As Boolean, ByVal bUnallocated As Boolean, ByVal intRecordCount As Integer, ByVal intSiteID As Integer, ByVal bDisplayOtherCampaigns As Boolean, ByVal strDealerCode As String)
		MyBase.New
		Me.CampaignID = CampaignID
		Me.intProspectTypeID = intProspectTypeID
		Me.intCallListAllocationDetailId = intCallListAllocationDetailId
		Me.strFreeTextSearch = strFreeTextSearch
		Me.strCampaignProspectIdList = strCampaignProspectIdList
		Me.intCampaignProspectStatusID = intCampaignProspectStatusID
		Me.intAgeOver = intAgeOver
		Me.intTopRowCount = intTopRowCount
		Me.bToday = bToday
		Me.bUseOwner = bUseOwner
		Me.OwnerID = OwnerID
		Me.bProcessed = bProcessed
		Me.bUnallocated = bUnallocated
		Me.intRecordCount = intRecordCount
		Me.intSiteID = intSiteID
		Me.bDisplayOtherCampaigns = bDisplayOtherCampaigns
		Me.strDealerCode = strDealerCode
	End Sub
End Class

''' <summary>
''' Reply body inside the CampaignLookUpListResponse wrapper: the list as a byte array, then
''' bUnallocated and intRecordCount returned again by the service.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CampaignLookUpListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CampaignLookUpListResponse
	
	''' <summary>
	''' A base64 byte array at Order 0. This class does not turn it into rows; that is left to the
	''' caller.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
	 System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
	Public CampaignLookUpListResult() As Byte
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
	Public bUnallocated As Boolean
	
	''' <summary>
	''' The service's record count at Order 2. With the parameterless constructor it starts at 0.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
	Public intRecordCount As Integer
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal CampaignLookUpListResult() As Byte, ByVal bUnallocated As Boolean, ByVal intRecordCount As Integer)
		MyBase.New
		Me.CampaignLookUpListResult = CampaignLookUpListResult
		Me.bUnallocated = bUnallocated
		Me.intRecordCount = intRecordCount
	End Sub
End Class

''' <summary>
''' Request body inside the CampaignProspectListSave wrapper. It sends a DataSet named dsSource, and
''' iErrorCount goes out here and comes back in CampaignProspectListSaveResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CampaignProspectListSave", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CampaignProspectListSaveRequest
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public dsSource As System.Data.DataSet
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
	Public iErrorCount As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
	Public strDealerCode As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal dsSource As System.Data.DataSet, ByVal iErrorCount As Integer, ByVal strDealerCode As String)
		MyBase.New
		Me.dsSource = dsSource
		Me.iErrorCount = iErrorCount
		Me.strDealerCode = strDealerCode
	End Sub
End Class

''' <summary>
''' Reply body inside the CampaignProspectListSaveResponse wrapper. The Boolean result defaults to
''' False, so an object that was never filled reads the same as a save the service reported as
''' False.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CampaignProspectListSaveResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CampaignProspectListSaveResponse
	
	''' <summary>
	''' The Boolean result at Order 0 comes before the returned error count at Order 1.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public CampaignProspectListSaveResult As Boolean
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
	Public iErrorCount As Integer
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal CampaignProspectListSaveResult As Boolean, ByVal iErrorCount As Integer)
		MyBase.New
		Me.CampaignProspectListSaveResult = CampaignProspectListSaveResult
		Me.iErrorCount = iErrorCount
	End Sub
End Class

''' <summary>
''' Request body inside the CampaignProspectList wrapper, with the same 17-member order as
''' CampaignLookUpListRequest. Its first element is named intCampaignId, not CampaignID.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CampaignProspectList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CampaignProspectListRequest
	
	''' <summary>
	''' Order 0 and its field name fix the first element of this body. Changing either breaks the
	''' match with the service's expected request.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public intCampaignId As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
	Public intProspectTypeID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
	Public intCallListAllocationDetailId As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
	Public strFreeTextSearch As String
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
	Public strCampaignProspectIdList As String
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
	Public intCampaignProspectStatusID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
	Public intAgeOver As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
	Public intTopRowCount As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
	Public bToday As Boolean
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
	Public bUseOwner As Boolean
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
	Public OwnerID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
	Public bProcessed As Boolean
	
	''' <summary>
	''' As in the lookup request, bUnallocated and intRecordCount are sent here and returned in the
	''' matching response.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
	Public bUnallocated As Boolean
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
	Public intRecordCount As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
	Public intSiteID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
	Public bDisplayOtherCampaigns As Boolean
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
	Public strDealerCode As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' Same positional order as the CampaignLookUpListRequest constructor. Code moving from one
	''' class to the other can pass arguments in the same order, but the first value fills
	''' intCampaignId here.
	''' </summary>
	Public Sub New(ByVal intCampaignId As Integer, ByVal intProspectTypeID As Integer, ByVal intCallListAllocationDetailId As Integer, ByVal strFreeTextSearch As String, ByVal strCampaignProspectIdList As String, ByVal intCampaignProspectStatusID As Integer, ByVal intAgeOver As Integer, ByVal intTopRowCount As Integer, ByVal bToday As Boolean, ByVal bUseOwner As Boolean, ByVal OwnerID As Integer, ByVal bProcessed As Boolean, ByVal bUnallocated As Boolean, ByVal intRecordCount As Integer, ByVal intSiteID As Integer, ByVal bDisplayOtherCampaigns As Boolean, ByVal strDealerCode As String)
		MyBase.New
		Me.intCampaignId = intCampaignId
		Me.intProspectTypeID = intProspectTypeID
		Me.intCallListAllocationDetailId = intCallListAllocationDetailId
		Me.strFreeTextSearch = strFreeTextSearch
		Me.strCampaignProspectIdList = strCampaignProspectIdList
		Me.intCampaignProspectStatusID = intCampaignProspectStatusID
		Me.intAgeOver = intAgeOver
		Me.intTopRowCount = intTopRowCount
		Me.bToday = bToday
		Me.bUseOwner = bUseOwner
		Me.OwnerID = OwnerID
		Me.bProcessed = bProcessed
		Me.bUnallocated = bUnallocated
		Me.intRecordCount = intRecordCount
		Me.intSiteID = intSiteID
		Me.bDisplayOtherCampaigns = bDisplayOtherCampaigns
		Me.strDealerCode = strDealerCode
	End Sub
End Class

''' <summary>
''' Reply body inside the CampaignProspectListResponse wrapper: a base64 byte array result plus the
''' returned bUnallocated and intRecordCount, in the same layout as CampaignLookUpListResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CampaignProspectListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
Public Class CampaignProspectListResponse
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
	 System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
	Public CampaignProspectListResult() As Byte
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
	Public bUnallocated As Boolean
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
	Public intRecordCount As Integer
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal CampaignProspectListResult() As Byte, ByVal bUnallocated As Boolean, ByVal intRecordCount As Integer)
		MyBase.New
		Me.CampaignProspectListResult = CampaignProspectListResult
		Me.bUnallocated = bUnallocated
		Me.intRecordCount = intRecordCount
	End Sub
End Class

''' <summary>
''' Request body inside the LeadImportList wrapper: an import id at Order 0 and the dealer code at
''' Order 1. It is marked Advanced, so it is hidden from default IntelliSense.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LeadImportList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class LeadImportListRequest
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public LeadImportId As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
	Public strDealerCode As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal LeadImportId As Integer, ByVal strDealerCode As String)
		MyBase.New
		Me.LeadImportId = LeadImportId
		Me.strDealerCode = strDealerCode
	End Sub
End Class

''' <summary>
''' Reply body inside the LeadImportListResponse wrapper, holding only a base64 byte array. It has
''' no count or error field, so the array is the only data returned.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LeadImportListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class LeadImportListResponse
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
	 System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
	Public LeadImportListResult() As Byte
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal LeadImportListResult() As Byte)
		MyBase.New
		Me.LeadImportListResult = LeadImportListResult
	End Sub
End Class

''' <summary>
''' Request body inside the LeadImportDetailList wrapper. It has the same two members and order as
''' LeadImportListRequest, and differs only in the wrapper name, which selects the operation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LeadImportDetailList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class LeadImportDetailListRequest
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public LeadImportId As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
	Public strDealerCode As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal LeadImportId As Integer, ByVal strDealerCode As String)
		MyBase.New
		Me.LeadImportId = LeadImportId
		Me.strDealerCode = strDealerCode
	End Sub
End Class

''' <summary>
''' Reply body inside the LeadImportDetailListResponse wrapper, holding a single base64 byte array
''' result.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LeadImportDetailListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class LeadImportDetailListResponse
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
	 System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
	Public LeadImportDetailListResult() As Byte
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal LeadImportDetailListResult() As Byte)
		MyBase.New
		Me.LeadImportDetailListResult = LeadImportDetailListResult
	End Sub
End Class

''' <summary>
''' Request body inside the LeadImportDetailSave wrapper: a byte array and the dealer code. Unlike
''' the campaign save requests, it carries no iErrorCount out and back.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LeadImportDetailSave", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class LeadImportDetailSaveRequest
	
	''' <summary>
	''' Sent as base64 text at Order 0. The bytes are stored by reference and not checked here.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
	 System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
	Public arrSource() As Byte
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
	Public strDealerCode As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal arrSource() As Byte, ByVal strDealerCode As String)
		MyBase.New
		Me.arrSource = arrSource
		Me.strDealerCode = strDealerCode
	End Sub
End Class

''' <summary>
''' Reply body inside the LeadImportDetailSaveResponse wrapper. The save returns a byte array, not a
''' Boolean or Integer status.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="LeadImportDetailSaveResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class LeadImportDetailSaveResponse
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
	 System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
	Public LeadImportDetailSaveResult() As Byte
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal LeadImportDetailSaveResult() As Byte)
		MyBase.New
		Me.LeadImportDetailSaveResult = LeadImportDetailSaveResult
	End Sub
End Class

''' <summary>
''' Request body inside the ImportedLeadDetailSearch wrapper, with four members. Name is at Order 0
''' and PostCode at Order 2, both Strings, with the Integer intLeadImportID between them.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ImportedLeadDetailSearch", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ImportedLeadDetailSearchRequest
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
	Public Name As String
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
	Public intLeadImportID As Integer
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
	Public PostCode As String
	
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
	Public strDealerCode As String
	
	Public Sub New()
		MyBase.New
	End Sub
	
	''' <summary>
	''' The constructor takes Name and PostCode in positions 1 and 3. Because both are Strings
	''' separated by an Integer, passing them in the wrong order still compiles but searches on the
	''' wrong fields.
	''' </summary>
	Public Sub New(ByVal Name As String, ByVal intLeadImportID As Integer, ByVal PostCode As String, ByVal strDealerCode As String)
		MyBase.New
		Me.Name = Name
		Me.intLeadImportID = intLeadImportID
		Me.PostCode = PostCode
		Me.strDealerCode = strDealerCode
	End Sub
End Class

''' <summary>
''' Reply body inside the ImportedLeadDetailSearchResponse wrapper, holding one base64 byte array
''' result.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ImportedLeadDetailSearchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class ImportedLeadDetailSearchResponse
	
	''' <summary>
	''' The search result arrives as base64 text and is stored as bytes. It stays Nothing when the
	''' object is built with the parameterless constructor.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
	 System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
	Public ImportedLeadDetailSearchResult() As Byte
	
	Public Sub New()
		MyBase.New
	End Sub
	
	Public Sub New(ByVal ImportedLeadDetailSearchResult() As Byte)
		MyBase.New
		Me.ImportedLeadDetailSearchResult = ImportedLeadDetailSearchResult
	End Sub
End Class
