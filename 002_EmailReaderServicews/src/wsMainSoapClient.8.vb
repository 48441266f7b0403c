' Forwards calls on a SOAP service contract to the WCF channel held by the ClientBase base class,
' so this service can list, save and delete records remotely and get back DataSet, Integer or
' Boolean results. Most operations come as a blocking method plus an Async method returning a
' Task, and both pass their arguments unchanged to MyBase.Channel. A few operations take a single
' request message object; for those, a second overload copies plain arguments into a new request,
' calls the contract member through a cast of Me to wsMainSoap, and unpacks the result and any
' ByRef values from the response. No method here reads or writes a field of its own, so the calls
' need no set order once the client exists.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.ServiceModel



Partial Public Class wsMainSoapClient
    Inherits System.ServiceModel.ClientBase(Of EmailReaderService.ws.wsMainSoap)
    Implements EmailReaderService.ws.wsMainSoap
    
    ''' <summary>
    ''' Sends the six filter values to the service in declared order and blocks the calling thread
    ''' until the DataSet reply arrives. No range or Nothing check is made on the client, so a zero
    ''' id or a Nothing strDealerCode is serialized exactly as given. A transport or service failure
    ''' is raised as an exception from the channel; it does not come back as an empty DataSet.
    ''' </summary>
    Public Function InventoryContainerList(ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal iLocationID As Integer, ByVal iIsActive As Integer, ByVal iContainerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.InventoryContainerList
        ' MyBase.Channel is the contract proxy that ClientBase builds from its endpoint settings.
        ' The first call opens the client if Open was not called earlier. After a communication
        ' error the client can be left faulted, and a new wsMainSoapClient is then needed for
        ' further calls.
        Return MyBase.Channel.InventoryContainerList(iSiteID, iProductID, iLocationID, iIsActive, iContainerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task immediately without awaiting it, so the calling thread is not
    ''' blocked. Any service fault appears only when the Task is awaited or its Result is read, not
    ''' when this method returns.
    ''' </summary>
    Public Function InventoryContainerListAsync(ByVal iSiteID As Integer, ByVal iProductID As Integer, ByVal iLocationID As Integer, ByVal iIsActive As Integer, ByVal iContainerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.InventoryContainerListAsync
        Return MyBase.Channel.InventoryContainerListAsync(iSiteID, iProductID, iLocationID, iIsActive, iContainerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Forwards product id, dealer id and dealer code in the order the contract declares them.
    ''' iProductID and iDealerID are both Integer, so swapped arguments still compile but send each
    ''' id in the other slot.
    ''' </summary>
    Public Function ListPriceHistory(ByVal iProductID As Integer, ByVal iDealerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListPriceHistory
        Return MyBase.Channel.ListPriceHistory(iProductID, iDealerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Non-blocking form of ListPriceHistory. The DataSet is available only once the returned Task
    ''' completes, and faults surface at that point rather than here.
    ''' </summary>
    Public Function ListPriceHistoryAsync(ByVal iProductID As Integer, ByVal iDealerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListPriceHistoryAsync
        Return MyBase.Channel.ListPriceHistoryAsync(iProductID, iDealerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' These parameters drop the i prefix used elsewhere, but they are still plain positional
    ''' Integer values passed straight through. No filtering happens on the client, so the DataSet
    ''' returned is exactly what the service sends.
    ''' </summary>
    Public Function ProductSiteContainerListForGRN(ByVal SupplierID As Integer, ByVal ProductID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProductSiteContainerListForGRN
        Return MyBase.Channel.ProductSiteContainerListForGRN(SupplierID, ProductID, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same four arguments as ProductSiteContainerListForGRN. The Task is handed back unawaited, so
    ''' exceptions are deferred to the caller's await.
    ''' </summary>
    Public Function ProductSiteContainerListForGRNAsync(ByVal SupplierID As Integer, ByVal ProductID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProductSiteContainerListForGRNAsync
        Return MyBase.Channel.ProductSiteContainerListForGRNAsync(SupplierID, ProductID, SiteID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Only the dealer code is sent. Nothing is cached on the client, so every call, including a
    ''' repeated one with the same code, costs a full round trip.
    ''' </summary>
    Public Function ItemReceivingMapFieldsList(ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ItemReceivingMapFieldsList
        Return MyBase.Channel.ItemReceivingMapFieldsList(strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the pending Task for the mapping list. The caller must await it before reading
    ''' tables from the DataSet.
    ''' </summary>
    Public Function ItemReceivingMapFieldsListAsync(ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ItemReceivingMapFieldsListAsync
        Return MyBase.Channel.ItemReceivingMapFieldsListAsync(strDealerCode)
    End Function
    
    ''' <summary>
    ''' The whole dsChanges DataSet is serialized into the request, so its size drives the message
    ''' size. Passing a DataSet that holds only the rows to be saved keeps the message smaller. The
    ''' Integer reply is returned untouched.
    ''' </summary>
    Public Function SaveCustomerAudio(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.SaveCustomerAudio
        Return MyBase.Channel.SaveCustomerAudio(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of SaveCustomerAudio. The Integer becomes available through the Task once the
    ''' service replies.
    ''' </summary>
    Public Function SaveCustomerAudioAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.SaveCustomerAudioAsync
        Return MyBase.Channel.SaveCustomerAudioAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same shape as SaveCustomerAudio, with one DataSet in and one Integer out. The client sends
    ''' the DataSet as one unit and does not split it into sale and customer parts.
    ''' </summary>
    Public Function SaveSaleAndCustomerAudio(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.SaveSaleAndCustomerAudio
        Return MyBase.Channel.SaveSaleAndCustomerAudio(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the service Task for the combined save without awaiting it.
    ''' </summary>
    Public Function SaveSaleAndCustomerAudioAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.SaveSaleAndCustomerAudioAsync
        Return MyBase.Channel.SaveSaleAndCustomerAudioAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike the two audio saves above, this operation returns Boolean. Callers therefore test
    ''' True or False instead of inspecting an Integer result.
    ''' </summary>
    Public Function SaveSaleAudioOnly(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.SaveSaleAudioOnly
        Return MyBase.Channel.SaveSaleAudioOnly(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The Task(Of Boolean) is passed back as received from the channel.
    ''' </summary>
    Public Function SaveSaleAudioOnlyAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.SaveSaleAudioOnlyAsync
        Return MyBase.Channel.SaveSaleAudioOnlyAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Four integer filters and a search type go to the service in this order. The client does not
    ''' decide which filters apply for a given iSearchType; every value is forwarded, even one the
    ''' service may ignore.
    ''' </summary>
    Public Function ListAudio(ByVal iAudioID As Integer, ByVal iCustomerID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListAudio
        Return MyBase.Channel.ListAudio(iAudioID, iCustomerID, iSaleOrderID, iSearchType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Non-blocking variant with the same five arguments in the same order.
    ''' </summary>
    Public Function ListAudioAsync(ByVal iAudioID As Integer, ByVal iCustomerID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListAudioAsync
        Return MyBase.Channel.ListAudioAsync(iAudioID, iCustomerID, iSaleOrderID, iSearchType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Positional order here is iCustomerAudioID, iCustomerID, iAudioID. ListAudio puts iAudioID
    ''' first, so an argument list copied between the two calls must be reordered.
    ''' </summary>
    Public Function ListCustomerAudio(ByVal iCustomerAudioID As Integer, ByVal iCustomerID As Integer, ByVal iAudioID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListCustomerAudio
        Return MyBase.Channel.ListCustomerAudio(iCustomerAudioID, iCustomerID, iAudioID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async twin of ListCustomerAudio; argument order is identical.
    ''' </summary>
    Public Function ListCustomerAudioAsync(ByVal iCustomerAudioID As Integer, ByVal iCustomerID As Integer, ByVal iAudioID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListCustomerAudioAsync
        Return MyBase.Channel.ListCustomerAudioAsync(iCustomerAudioID, iCustomerID, iAudioID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Takes five values, with iCustomerID after iAudioID, which is again a different order from
    ''' ListAudio. Each argument is forwarded without change.
    ''' </summary>
    Public Function ListSaleAudio(ByVal iSaleAudioID As Integer, ByVal iSaleOrderID As Integer, ByVal iAudioID As Integer, ByVal iCustomerID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ListSaleAudio
        Return MyBase.Channel.ListSaleAudio(iSaleAudioID, iSaleOrderID, iAudioID, iCustomerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the Task for the sale-audio list; the argument order matches ListSaleAudio.
    ''' </summary>
    Public Function ListSaleAudioAsync(ByVal iSaleAudioID As Integer, ByVal iSaleOrderID As Integer, ByVal iAudioID As Integer, ByVal iCustomerID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ListSaleAudioAsync
        Return MyBase.Channel.ListSaleAudioAsync(iSaleAudioID, iSaleOrderID, iAudioID, iCustomerID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' EditorBrowsableState.Advanced hides this member from IntelliSense under default settings, so
    ''' callers usually reach the flattened overload below. This member is the actual contract
    ''' implementation, and it sends the request message object as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaveMailMergeDocument(ByVal request As EmailReaderService.ws.SaveMailMergeDocumentRequest) As EmailReaderService.ws.SaveMailMergeDocumentResponse Implements EmailReaderService.ws.wsMainSoap.SaveMailMergeDocument
        Return MyBase.Channel.SaveMailMergeDocument(request)
    End Function
    
    ''' <summary>
    ''' Builds a SaveMailMergeDocumentRequest from eight plain arguments, sends it, and returns only
    ''' the Integer result. iDocLength is sent exactly as passed; nothing here derives it from
    ''' bDocument.Length, so for a 2048-byte array the caller must supply 2048 itself.
    ''' </summary>
    Public Function SaveMailMergeDocument(ByVal sTemplateName As String, ByVal sDescription As String, ByVal bDocument() As Byte, ByVal iDocLength As Integer, ByVal intMailMergeTypeID As Integer, ByVal intChannelID As Integer, ByVal intCustomerTypeID As Integer, ByVal strDealerCode As String) As Integer
        ' A new request object is created on every call, so no value from an earlier call can
        ' carry over into this one.
        Dim inValue As EmailReaderService.ws.SaveMailMergeDocumentRequest = New EmailReaderService.ws.SaveMailMergeDocumentRequest()
        inValue.sTemplateName = sTemplateName
        inValue.sDescription = sDescription
        inValue.bDocument = bDocument
        inValue.iDocLength = iDocLength
        inValue.intMailMergeTypeID = intMailMergeTypeID
        inValue.intChannelID = intChannelID
        inValue.intCustomerTypeID = intCustomerTypeID
        inValue.strDealerCode = strDealerCode
        ' The call goes through the wsMainSoap view of Me and so reaches the request-based
        ' SaveMailMergeDocument above. Both overloads therefore share one path to the channel.
        Dim retVal As EmailReaderService.ws.SaveMailMergeDocumentResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaveMailMergeDocument(inValue)
        ' If the call throws, this line is never reached and no Integer is returned. Otherwise
        ' only SaveMailMergeDocumentResult is passed back to the caller.
        Return retVal.SaveMailMergeDocumentResult
    End Function
    
    ''' <summary>
    ''' Advanced-hidden async contract member. It returns the channel's Task of the full response
    ''' message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaveMailMergeDocumentAsync(ByVal request As EmailReaderService.ws.SaveMailMergeDocumentRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaveMailMergeDocumentResponse) Implements EmailReaderService.ws.wsMainSoap.SaveMailMergeDocumentAsync
        Return MyBase.Channel.SaveMailMergeDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Fills the same request as the blocking flattened overload but returns the Task of the whole
    ''' SaveMailMergeDocumentResponse. The caller reads SaveMailMergeDocumentResult after awaiting,
    ''' instead of receiving an Integer directly.
    ''' </summary>
    Public Function SaveMailMergeDocumentAsync(ByVal sTemplateName As String, ByVal sDescription As String, ByVal bDocument() As Byte, ByVal iDocLength As Integer, ByVal intMailMergeTypeID As Integer, ByVal intChannelID As Integer, ByVal intCustomerTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaveMailMergeDocumentResponse)
        Dim inValue As EmailReaderService.ws.SaveMailMergeDocumentRequest = New EmailReaderService.ws.SaveMailMergeDocumentRequest()
        inValue.sTemplateName = sTemplateName
        inValue.sDescription = sDescription
        inValue.bDocument = bDocument
        inValue.iDocLength = iDocLength
        inValue.intMailMergeTypeID = intMailMergeTypeID
        inValue.intChannelID = intChannelID
        inValue.intCustomerTypeID = intCustomerTypeID
        inValue.strDealerCode = strDealerCode
        ' Routed through the interface so the request reaches SaveMailMergeDocumentAsync(request)
        ' and then the channel. The Task is returned unawaited.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).SaveMailMergeDocumentAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Sends the field DataSet for the template given by iTemplateID. Although the parameter is
    ''' named dDataTable, it is typed as a whole DataSet, so a lone DataTable must be added to a
    ''' DataSet before calling.
    ''' </summary>
    Public Function SaveMailMergeFeilds(ByVal dDataTable As System.Data.DataSet, ByVal iTemplateID As Integer, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.SaveMailMergeFeilds
        Return MyBase.Channel.SaveMailMergeFeilds(dDataTable, iTemplateID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form with the same three arguments. The Integer reply arrives through the Task.
    ''' </summary>
    Public Function SaveMailMergeFeildsAsync(ByVal dDataTable As System.Data.DataSet, ByVal iTemplateID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.SaveMailMergeFeildsAsync
        Return MyBase.Channel.SaveMailMergeFeildsAsync(dDataTable, iTemplateID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Contract member for the template-document operation, taking and returning message objects.
    ''' It is hidden from default IntelliSense, so the flattened overload is the usual entry point.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetTemplateDocument(ByVal request As EmailReaderService.ws.GetTemplateDocumentRequest) As EmailReaderService.ws.GetTemplateDocumentResponse Implements EmailReaderService.ws.wsMainSoap.GetTemplateDocument
        Return MyBase.Channel.GetTemplateDocument(request)
    End Function
    
    ''' <summary>
    ''' Sends iTemplateId and the caller's current biteArray, then replaces the caller's variable
    ''' with the biteArray from the response and returns the DataSet result. A caller passing
    ''' Nothing ends up holding whatever array the response carries. A caller passing an existing
    ''' array finds its variable pointing at the response's array afterward.
    ''' </summary>
    Public Function GetTemplateDocument(ByVal iTemplateId As Integer, ByRef biteArray() As Byte, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.GetTemplateDocumentRequest = New EmailReaderService.ws.GetTemplateDocumentRequest()
        inValue.iTemplateId = iTemplateId
        ' The incoming array travels in the request too, so an array passed in only to receive
        ' data still adds to the request size.
        inValue.biteArray = biteArray
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.GetTemplateDocumentResponse = CType(Me,EmailReaderService.ws.wsMainSoap).GetTemplateDocument(inValue)
        ' Copying the response value back here is what makes biteArray an in-out parameter. If the
        ' call throws, this line is skipped and the caller's variable keeps its original array.
        biteArray = retVal.biteArray
        Return retVal.GetTemplateDocumentResult
    End Function
    
    ''' <summary>
    ''' This async form takes the request object directly. The caller sets iTemplateId, biteArray
    ''' and strDealerCode on it, and after awaiting reads both biteArray and
    ''' GetTemplateDocumentResult from the response.
    ''' </summary>
    Public Function GetTemplateDocumentAsync(ByVal request As EmailReaderService.ws.GetTemplateDocumentRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.GetTemplateDocumentResponse) Implements EmailReaderService.ws.wsMainSoap.GetTemplateDocumentAsync
        Return MyBase.Channel.GetTemplateDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Uses the same iTemplateId key as GetTemplateDocument, DeleteTemplateFields and
    ''' DeleteTemplate, so one id value drives all of these template calls.
    ''' </summary>
    Public Function GetTemplateFields(ByVal iTemplateId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetTemplateFields
        Return MyBase.Channel.GetTemplateFields(iTemplateId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Non-blocking fetch of the template fields. The DataSet is read from the completed Task.
    ''' </summary>
    Public Function GetTemplateFieldsAsync(ByVal iTemplateId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetTemplateFieldsAsync
        Return MyBase.Channel.GetTemplateFieldsAsync(iTemplateId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns the service's Integer reply unchanged. The client gives that value no meaning, so a
    ''' caller testing for success must follow the service's convention.
    ''' </summary>
    Public Function DeleteTemplateFields(ByVal iTemplateId As Integer, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.DeleteTemplateFields
        Return MyBase.Channel.DeleteTemplateFields(iTemplateId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async delete of template fields. Its Integer result is delivered only when the Task
    ''' completes.
    ''' </summary>
    Public Function DeleteTemplateFieldsAsync(ByVal iTemplateId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.DeleteTemplateFieldsAsync
        Return MyBase.Channel.DeleteTemplateFieldsAsync(iTemplateId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Nothing here calls DeleteTemplateFields, so this sends a single delete request. Any ordering
    ''' between the two deletes is left to the caller.
    ''' </summary>
    Public Function DeleteTemplate(ByVal iTemplateId As Integer, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.DeleteTemplate
        Return MyBase.Channel.DeleteTemplate(iTemplateId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async form of DeleteTemplate, with no added ordering or cascade.
    ''' </summary>
    Public Function DeleteTemplateAsync(ByVal iTemplateId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.DeleteTemplateAsync
        Return MyBase.Channel.DeleteTemplateAsync(iTemplateId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Advanced-hidden contract member that updates a mail-merge document using a message object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateMailMergeDocument(ByVal request As EmailReaderService.ws.UpdateMailMergeDocumentRequest) As EmailReaderService.ws.UpdateMailMergeDocumentResponse Implements EmailReaderService.ws.wsMainSoap.UpdateMailMergeDocument
        Return MyBase.Channel.UpdateMailMergeDocument(request)
    End Function
    
    ''' <summary>
    ''' Follows the same pattern as the SaveMailMergeDocument wrapper, but adds iTemplateId to pick
    ''' the template and takes no channel or customer-type ids. The seven arguments are copied into
    ''' a new request, and only the Integer result is returned.
    ''' </summary>
    Public Function UpdateMailMergeDocument(ByVal iTemplateId As Integer, ByVal sTemplateName As String, ByVal sDescription As String, ByVal bDocument() As Byte, ByVal iDocLength As Integer, ByVal intMailMergeTypeID As Integer, ByVal strDealerCode As String) As Integer
        Dim inValue As EmailReaderService.ws.UpdateMailMergeDocumentRequest = New EmailReaderService.ws.UpdateMailMergeDocumentRequest()
        inValue.iTemplateId = iTemplateId
        inValue.sTemplateName = sTemplateName
        inValue.sDescription = sDescription
        inValue.bDocument = bDocument
        inValue.iDocLength = iDocLength
        inValue.intMailMergeTypeID = intMailMergeTypeID
        inValue.strDealerCode = strDealerCode
        ' Dispatches through the interface, so the request overload above sends the message on the
        ' channel. An exception here skips the return and the caller gets no result.
        Dim retVal As EmailReaderService.ws.UpdateMailMergeDocumentResponse = CType(Me,EmailReaderService.ws.wsMainSoap).UpdateMailMergeDocument(inValue)
        Return retVal.UpdateMailMergeDocumentResult
    End Function
    
    ''' <summary>
    ''' Async contract member returning the Task of the full update response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function UpdateMailMergeDocumentAsync(ByVal request As EmailReaderService.ws.UpdateMailMergeDocumentRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.UpdateMailMergeDocumentResponse) Implements EmailReaderService.ws.wsMainSoap.UpdateMailMergeDocumentAsync
        Return MyBase.Channel.UpdateMailMergeDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the Task of the whole response, so a caller reads UpdateMailMergeDocumentResult
    ''' itself after awaiting.
    ''' </summary>
    Public Function UpdateMailMergeDocumentAsync(ByVal iTemplateId As Integer, ByVal sTemplateName As String, ByVal sDescription As String, ByVal bDocument() As Byte, ByVal iDocLength As Integer, ByVal intMailMergeTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of EmailReaderService.ws.UpdateMailMergeDocumentResponse)
        Dim inValue As EmailReaderService.ws.UpdateMailMergeDocumentRequest = New EmailReaderService.ws.UpdateMailMergeDocumentRequest()
        inValue.iTemplateId = iTemplateId
        inValue.sTemplateName = sTemplateName
        inValue.sDescription = sDescription
        inValue.bDocument = bDocument
        inValue.iDocLength = iDocLength
        inValue.intMailMergeTypeID = intMailMergeTypeID
        inValue.strDealerCode = strDealerCode
        ' The Task from the interface call is returned without awaiting, so this method finishes
        ' before the service replies.
        Return CType(Me,EmailReaderService.ws.wsMainSoap).UpdateMailMergeDocumentAsync(inValue)
    End Function
    
    ''' <summary>
    ''' The name string is sent untouched, so any trimming or case handling must be done before the
    ''' call.
    ''' </summary>
    Public Function SearchMailMergeDocuments(ByVal sTemplateName As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SearchMailMergeDocuments
        Return MyBase.Channel.SearchMailMergeDocuments(sTemplateName, strDealerCode)
    End Function
    
    Public Function SearchMailMergeDocumentsAsync(ByVal sTemplateName As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SearchMailMergeDocumentsAsync
        Return MyBase.Channel.SearchMailMergeDocumentsAsync(sTemplateName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' strDealerCode comes second here and iMailMergeTypeID last, unlike most calls where the
    ''' dealer code is final. Both leading parameters are String, so swapping sTemplateName and
    ''' strDealerCode compiles but searches with the wrong values.
    ''' </summary>
    Public Function SearchMailMergeDocumentsList(ByVal sTemplateName As String, ByVal strDealerCode As String, ByVal iMailMergeTypeID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SearchMailMergeDocumentsList
        Return MyBase.Channel.SearchMailMergeDocumentsList(sTemplateName, strDealerCode, iMailMergeTypeID)
    End Function
    
    ''' <summary>
    ''' Async search with the same argument order as SearchMailMergeDocumentsList.
    ''' </summary>
    Public Function SearchMailMergeDocumentsListAsync(ByVal sTemplateName As String, ByVal strDealerCode As String, ByVal iMailMergeTypeID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SearchMailMergeDocumentsListAsync
        Return MyBase.Channel.SearchMailMergeDocumentsListAsync(sTemplateName, strDealerCode, iMailMergeTypeID)
    End Function
    
    ''' <summary>
    ''' No local lookup is done, so the Boolean reflects the service's state at the moment of the
    ''' call. That state can change before a later save that relies on it.
    ''' </summary>
    Public Function CheckTemplateName(ByVal sTemplateName As String, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.CheckTemplateName
        Return MyBase.Channel.CheckTemplateName(sTemplateName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Non-blocking name check. The Boolean arrives through the Task.
    ''' </summary>
    Public Function CheckTemplateNameAsync(ByVal sTemplateName As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.CheckTemplateNameAsync
        Return MyBase.Channel.CheckTemplateNameAsync(sTemplateName, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The type id passed here is the same kind of value that MailMergeFieldList and
    ''' SearchMailMergeDocumentsList accept.
    ''' </summary>
    Public Function MailMergeTypeList(ByVal intMailMergeTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.MailMergeTypeList
        Return MyBase.Channel.MailMergeTypeList(intMailMergeTypeID, strDealerCode)
    End Function
    
    Public Function MailMergeTypeListAsync(ByVal intMailMergeTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.MailMergeTypeListAsync
        Return MyBase.Channel.MailMergeTypeListAsync(intMailMergeTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' The type id is sent before the template id. Both are Integer, so swapping them compiles but
    ''' asks the service for different data.
    ''' </summary>
    Public Function MailMergeFieldList(ByVal intMailMergeTypeID As Integer, ByVal intTemplateID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.MailMergeFieldList
        Return MyBase.Channel.MailMergeFieldList(intMailMergeTypeID, intTemplateID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async field list; argument order matches the blocking form.
    ''' </summary>
    Public Function MailMergeFieldListAsync(ByVal intMailMergeTypeID As Integer, ByVal intTemplateID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.MailMergeFieldListAsync
        Return MyBase.Channel.MailMergeFieldListAsync(intMailMergeTypeID, intTemplateID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends a DataSet of configuration changes for intTemplateID and passes the Integer reply back
    ''' unchanged.
    ''' </summary>
    Public Function SaveMailMergeTemplateFieldConfiguration(ByVal dsChanges As System.Data.DataSet, ByVal intTemplateID As Integer, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.SaveMailMergeTemplateFieldConfiguration
        Return MyBase.Channel.SaveMailMergeTemplateFieldConfiguration(dsChanges, intTemplateID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Async configuration save. Faults appear only on await.
    ''' </summary>
    Public Function SaveMailMergeTemplateFieldConfigurationAsync(ByVal dsChanges As System.Data.DataSet, ByVal intTemplateID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.SaveMailMergeTemplateFieldConfigurationAsync
        Return MyBase.Channel.SaveMailMergeTemplateFieldConfigurationAsync(dsChanges, intTemplateID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Reads by intTemplateID, the same key taken by SaveMailMergeTemplateFieldConfiguration and
    ''' DeleteMailMergeTemplateFields, so these three calls work on one template by id.
    ''' </summary>
    Public Function GetMailMergeTemplateFields(ByVal intTemplateID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetMailMergeTemplateFields
        Return MyBase.Channel.GetMailMergeTemplateFields(intTemplateID, strDealerCode)
    End Function
    
    Public Function GetMailMergeTemplateFieldsAsync(ByVal intTemplateID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetMailMergeTemplateFieldsAsync
        Return MyBase.Channel.GetMailMergeTemplateFieldsAsync(intTemplateID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends one delete request for the given template id; no other call is chained from here.
    ''' </summary>
    Public Function DeleteMailMergeTemplateFields(ByVal intTemplateID As Integer, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.DeleteMailMergeTemplateFields
        Return MyBase.Channel.DeleteMailMergeTemplateFields(intTemplateID, strDealerCode)
    End Function
    
    Public Function DeleteMailMergeTemplateFieldsAsync(ByVal intTemplateID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.DeleteMailMergeTemplateFieldsAsync
        Return MyBase.Channel.DeleteMailMergeTemplateFieldsAsync(intTemplateID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Unlike DeleteTemplate, this takes MailMergeTypeID as well as the template id. The caller
    ''' must supply both Integer values in that order.
    ''' </summary>
    Public Function DeleteMailMergeTemplate(ByVal intTemplateID As Integer, ByVal MailMergeTypeID As Integer, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.DeleteMailMergeTemplate
        Return MyBase.Channel.DeleteMailMergeTemplate(intTemplateID, MailMergeTypeID, strDealerCode)
    End Function
    
    Public Function DeleteMailMergeTemplateAsync(ByVal intTemplateID As Integer, ByVal MailMergeTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.DeleteMailMergeTemplateAsync
        Return MyBase.Channel.DeleteMailMergeTemplateAsync(intTemplateID, MailMergeTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends channel, customer type and mail-merge type ids, then the dealer code. All three ids
    ''' are Integer, so their positions alone decide their meaning on the wire.
    ''' </summary>
    Public Function MailMergeTemplateSearchForChannelCustomerTypeList(ByVal ChannelID As Integer, ByVal CustomerTypeID As Integer, ByVal MailMergeTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.MailMergeTemplateSearchForChannelCustomerTypeList
        Return MyBase.Channel.MailMergeTemplateSearchForChannelCustomerTypeList(ChannelID, CustomerTypeID, MailMergeTypeID, strDealerCode)
    End Function
    
    Public Function MailMergeTemplateSearchForChannelCustomerTypeListAsync(ByVal ChannelID As Integer, ByVal CustomerTypeID As Integer, ByVal MailMergeTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.MailMergeTemplateSearchForChannelCustomerTypeListAsync
        Return MyBase.Channel.MailMergeTemplateSearchForChannelCustomerTypeListAsync(ChannelID, CustomerTypeID, MailMergeTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Eleven values go through in declared order. strDealerCode is tenth, with iEmployeeID after
    ''' it rather than last. The two Date values are forwarded as passed, and nothing checks on the
    ''' client that dStartDate precedes dEndDate.
    ''' </summary>
    Public Function CustomerCommunocationHistoryList(ByVal iCustomerID As Integer, ByVal iCustomerHistoryID As Integer, ByVal iCustomerComunicationMediaTypeID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal strFreeText As String, ByVal iMediaTypeID As Integer, ByVal strDealerCode As String, ByVal iEmployeeID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CustomerCommunocationHistoryList
        Return MyBase.Channel.CustomerCommunocationHistoryList(iCustomerID, iCustomerHistoryID, iCustomerComunicationMediaTypeID, iSaleOrderID, iSearchType, dStartDate, dEndDate, strFreeText, iMediaTypeID, strDealerCode, iEmployeeID)
    End Function
    
    ''' <summary>
    ''' Async form with the same eleven arguments in the same order.
    ''' </summary>
    Public Function CustomerCommunocationHistoryListAsync(ByVal iCustomerID As Integer, ByVal iCustomerHistoryID As Integer, ByVal iCustomerComunicationMediaTypeID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal strFreeText As String, ByVal iMediaTypeID As Integer, ByVal strDealerCode As String, ByVal iEmployeeID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CustomerCommunocationHistoryListAsync
        Return MyBase.Channel.CustomerCommunocationHistoryListAsync(iCustomerID, iCustomerHistoryID, iCustomerComunicationMediaTypeID, iSaleOrderID, iSearchType, dStartDate, dEndDate, strFreeText, iMediaTypeID, strDealerCode, iEmployeeID)
    End Function
    
    ''' <summary>
    ''' Matches the CustomerCommunocationHistoryList parameter list except that the first value is
    ''' iLeadID instead of iCustomerID. Both are Integer, so calling the wrong method compiles and
    ''' sends the id under the other meaning.
    ''' </summary>
    Public Function LeadCommunicationHistoryList(ByVal iLeadID As Integer, ByVal iCustomerHistoryID As Integer, ByVal iCustomerComunicationMediaTypeID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal strFreeText As String, ByVal iMediaTypeID As Integer, ByVal strDealerCode As String, ByVal iEmployeeID As Integer) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LeadCommunicationHistoryList
        Return MyBase.Channel.LeadCommunicationHistoryList(iLeadID, iCustomerHistoryID, iCustomerComunicationMediaTypeID, iSaleOrderID, iSearchType, dStartDate, dEndDate, strFreeText, iMediaTypeID, strDealerCode, iEmployeeID)
    End Function
    
    ''' <summary>
    ''' Async lead-history list. Argument order is identical to the blocking form.
    ''' </summary>
    Public Function LeadCommunicationHistoryListAsync(ByVal iLeadID As Integer, ByVal iCustomerHistoryID As Integer, ByVal iCustomerComunicationMediaTypeID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal strFreeText As String, ByVal iMediaTypeID As Integer, ByVal strDealerCode As String, ByVal iEmployeeID As Integer) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LeadCommunicationHistoryListAsync
        Return MyBase.Channel.LeadCommunicationHistoryListAsync(iLeadID, iCustomerHistoryID, iCustomerComunicationMediaTypeID, iSaleOrderID, iSearchType, dStartDate, dEndDate, strFreeText, iMediaTypeID, strDealerCode, iEmployeeID)
    End Function
    
    ''' <summary>
    ''' Returns Boolean rather than a count, so a caller can tell only whether the update reported
    ''' success.
    ''' </summary>
    Public Function CallViewUpdate(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.CallViewUpdate
        Return MyBase.Channel.CallViewUpdate(dsChanges, strDealerCode)
    End Function
    
    Public Function CallViewUpdateAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.CallViewUpdateAsync
        Return MyBase.Channel.CallViewUpdateAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends a customer id and a call id together; neither is checked or defaulted on the client.
    ''' </summary>
    Public Function CallViewList(ByVal iCustomerID As Integer, ByVal iCallID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CallViewList
        Return MyBase.Channel.CallViewList(iCustomerID, iCallID, strDealerCode)
    End Function
    
    Public Function CallViewListAsync(ByVal iCustomerID As Integer, ByVal iCallID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CallViewListAsync
        Return MyBase.Channel.CallViewListAsync(iCustomerID, iCallID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Customer, lead and prospect ids are sent together whatever their values; the client does not
    ''' choose among them.
    ''' </summary>
    Public Function CommunicationHistoryList(ByVal iCustomerID As Integer, ByVal iLeadID As Integer, ByVal iProspectID As Integer, ByVal iCustomerHistoryID As Integer, ByVal iMediaTypeID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CommunicationHistoryList
        Return MyBase.Channel.CommunicationHistoryList(iCustomerID, iLeadID, iProspectID, iCustomerHistoryID, iMediaTypeID, iSaleOrderID, iSearchType, strDealerCode)
    End Function
    
    Public Function CommunicationHistoryListAsync(ByVal iCustomerID As Integer, ByVal iLeadID As Integer, ByVal iProspectID As Integer, ByVal iCustomerHistoryID As Integer, ByVal iMediaTypeID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CommunicationHistoryListAsync
        Return MyBase.Channel.CommunicationHistoryListAsync(iCustomerID, iLeadID, iProspectID, iCustomerHistoryID, iMediaTypeID, iSaleOrderID, iSearchType, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same as CommunicationHistoryList but with iEmployeeID inserted before strDealerCode, so
    ''' positional arguments after iSearchType shift by one.
    ''' </summary>
    Public Function CommunicationHistoryForLeadScreenList(ByVal iCustomerID As Integer, ByVal iLeadID As Integer, ByVal iProspectID As Integer, ByVal iCustomerHistoryID As Integer, ByVal iMediaTypeID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CommunicationHistoryForLeadScreenList
        Return MyBase.Channel.CommunicationHistoryForLeadScreenList(iCustomerID, iLeadID, iProspectID, iCustomerHistoryID, iMediaTypeID, iSaleOrderID, iSearchType, iEmployeeID, strDealerCode)
    End Function
    
    Public Function CommunicationHistoryForLeadScreenListAsync(ByVal iCustomerID As Integer, ByVal iLeadID As Integer, ByVal iProspectID As Integer, ByVal iCustomerHistoryID As Integer, ByVal iMediaTypeID As Integer, ByVal iSaleOrderID As Integer, ByVal iSearchType As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CommunicationHistoryForLeadScreenListAsync
        Return MyBase.Channel.CommunicationHistoryForLeadScreenListAsync(iCustomerID, iLeadID, iProspectID, iCustomerHistoryID, iMediaTypeID, iSaleOrderID, iSearchType, iEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Keyed by a customer-history id and a call id, both forwarded as given.
    ''' </summary>
    Public Function AudioContentList(ByVal iCustomerHistoryId As Integer, ByVal iCallId As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.AudioContentList
        Return MyBase.Channel.AudioContentList(iCustomerHistoryId, iCallId, strDealerCode)
    End Function
    
    Public Function AudioContentListAsync(ByVal iCustomerHistoryId As Integer, ByVal iCallId As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.AudioContentListAsync
        Return MyBase.Channel.AudioContentListAsync(iCustomerHistoryId, iCallId, strDealerCode)
    End Function
    
    ''' <summary>
    ''' One DataSet in, one Integer out, serialized whole like the other Save calls.
    ''' </summary>
    Public Function SaveCommunicationHistory(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.SaveCommunicationHistory
        Return MyBase.Channel.SaveCommunicationHistory(dsChanges, strDealerCode)
    End Function
    
    Public Function SaveCommunicationHistoryAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.SaveCommunicationHistoryAsync
        Return MyBase.Channel.SaveCommunicationHistoryAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the audio-sale DataSet and returns the service's Integer without interpreting it.
    ''' </summary>
    Public Function SaveAudioSale(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Integer Implements EmailReaderService.ws.wsMainSoap.SaveAudioSale
        Return MyBase.Channel.SaveAudioSale(dsChanges, strDealerCode)
    End Function
    
    Public Function SaveAudioSaleAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Integer) Implements EmailReaderService.ws.wsMainSoap.SaveAudioSaleAsync
        Return MyBase.Channel.SaveAudioSaleAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' One call id and the dealer code; the DataSet reply is returned as received.
    ''' </summary>
    Public Function CallList(ByVal iCallID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CallList
        Return MyBase.Channel.CallList(iCallID, strDealerCode)
    End Function
    
    Public Function CallListAsync(ByVal iCallID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CallListAsync
        Return MyBase.Channel.CallListAsync(iCallID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lookup by call type id, with no client-side caching between calls.
    ''' </summary>
    Public Function CallTypeList(ByVal iCallTypeID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CallTypeList
        Return MyBase.Channel.CallTypeList(iCallTypeID, strDealerCode)
    End Function
    
    Public Function CallTypeListAsync(ByVal iCallTypeID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CallTypeListAsync
        Return MyBase.Channel.CallTypeListAsync(iCallTypeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Lookup by call result id, forwarded unchanged.
    ''' </summary>
    Public Function CallResultList(ByVal iCallResultID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CallResultList
        Return MyBase.Channel.CallResultList(iCallResultID, strDealerCode)
    End Function
    
    Public Function CallResultListAsync(ByVal iCallResultID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CallResultListAsync
        Return MyBase.Channel.CallResultListAsync(iCallResultID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' bGetNext is forwarded as a Boolean, and the client keeps no cursor. Any notion of a next
    ''' prospect is therefore held by the service, and repeated calls with the same arguments can
    ''' return different DataSets.
    ''' </summary>
    Public Function GetNextProspectToCall(ByVal iCampaignID As Integer, ByVal iLogedInSiteID As Integer, ByVal iLogedInEmployeeID As Integer, ByVal iCampaignProspectListID As Integer, ByVal bGetNext As Boolean, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.GetNextProspectToCall
        Return MyBase.Channel.GetNextProspectToCall(iCampaignID, iLogedInSiteID, iLogedInEmployeeID, iCampaignProspectListID, bGetNext, strDealerCode)
    End Function
    
    Public Function GetNextProspectToCallAsync(ByVal iCampaignID As Integer, ByVal iLogedInSiteID As Integer, ByVal iLogedInEmployeeID As Integer, ByVal iCampaignProspectListID As Integer, ByVal bGetNext As Boolean, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.GetNextProspectToCallAsync
        Return MyBase.Channel.GetNextProspectToCallAsync(iCampaignID, iLogedInSiteID, iLogedInEmployeeID, iCampaignProspectListID, bGetNext, strDealerCode)
    End Function
    
    ''' <summary>
    ''' iEmployeeID is declared As String despite its prefix. Under Option Strict On an Integer does
    ''' not convert implicitly, so callers pass a string, for example from ToString().
    ''' </summary>
    Public Function ProspectDetailList(ByVal iOwnerID As Integer, ByVal iProspectTypeID As Integer, ByVal iEmployeeID As String, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.ProspectDetailList
        Return MyBase.Channel.ProspectDetailList(iOwnerID, iProspectTypeID, iEmployeeID, strDealerCode)
    End Function
    
    Public Function ProspectDetailListAsync(ByVal iOwnerID As Integer, ByVal iProspectTypeID As Integer, ByVal iEmployeeID As String, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.ProspectDetailListAsync
        Return MyBase.Channel.ProspectDetailListAsync(iOwnerID, iProspectTypeID, iEmployeeID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' CallSave returns Boolean, whereas SaleSourceSave and the later Save calls in this class
    ''' return a DataSet.
    ''' </summary>
    Public Function CallSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As Boolean Implements EmailReaderService.ws.wsMainSoap.CallSave
        Return MyBase.Channel.CallSave(dsChanges, strDealerCode)
    End Function
    
    Public Function CallSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of Boolean) Implements EmailReaderService.ws.wsMainSoap.CallSaveAsync
        Return MyBase.Channel.CallSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Returns a DataSet, so the caller receives rows back from the save rather than a count or a
    ''' flag.
    ''' </summary>
    Public Function SaleSourceSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaleSourceSave
        Return MyBase.Channel.SaleSourceSave(dsChanges, strDealerCode)
    End Function
    
    Public Function SaleSourceSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaleSourceSaveAsync
        Return MyBase.Channel.SaleSourceSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' A single source id and the dealer code are sent; the DataSet reply is not cached.
    ''' </summary>
    Public Function LeadSourceList(ByVal LeadSourceID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LeadSourceList
        Return MyBase.Channel.LeadSourceList(LeadSourceID, strDealerCode)
    End Function
    
    Public Function LeadSourceListAsync(ByVal LeadSourceID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LeadSourceListAsync
        Return MyBase.Channel.LeadSourceListAsync(LeadSourceID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Same DataSet-in, DataSet-out shape as SaleSourceSave.
    ''' </summary>
    Public Function LeadSourceSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.LeadSourceSave
        Return MyBase.Channel.LeadSourceSave(dsChanges, strDealerCode)
    End Function
    
    Public Function LeadSourceSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.LeadSourceSaveAsync
        Return MyBase.Channel.LeadSourceSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Category lookup by id, forwarded unchanged.
    ''' </summary>
    Public Function CampaignCategoryList(ByVal CampaignCategoryID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CampaignCategoryList
        Return MyBase.Channel.CampaignCategoryList(CampaignCategoryID, strDealerCode)
    End Function
    
    Public Function CampaignCategoryListAsync(ByVal CampaignCategoryID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CampaignCategoryListAsync
        Return MyBase.Channel.CampaignCategoryListAsync(CampaignCategoryID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Saves categories from dsChanges and returns the DataSet the service sends back.
    ''' </summary>
    Public Function CampaignCategorySave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CampaignCategorySave
        Return MyBase.Channel.CampaignCategorySave(dsChanges, strDealerCode)
    End Function
    
    Public Function CampaignCategorySaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CampaignCategorySaveAsync
        Return MyBase.Channel.CampaignCategorySaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Group lookup by id, passed straight to the channel.
    ''' </summary>
    Public Function CampaignGroupList(ByVal CampaignGroupID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CampaignGroupList
        Return MyBase.Channel.CampaignGroupList(CampaignGroupID, strDealerCode)
    End Function
    
    Public Function CampaignGroupListAsync(ByVal CampaignGroupID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CampaignGroupListAsync
        Return MyBase.Channel.CampaignGroupListAsync(CampaignGroupID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' DataSet-in, DataSet-out save for campaign groups.
    ''' </summary>
    Public Function CampaignGroupSave(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CampaignGroupSave
        Return MyBase.Channel.CampaignGroupSave(dsChanges, strDealerCode)
    End Function
    
    Public Function CampaignGroupSaveAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CampaignGroupSaveAsync
        Return MyBase.Channel.CampaignGroupSaveAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Campaign lookup by id. Each call is a fresh round trip.
    ''' </summary>
    Public Function CampaignList(ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.CampaignList
        Return MyBase.Channel.CampaignList(CampaignID, strDealerCode)
    End Function
    
    Public Function CampaignListAsync(ByVal CampaignID As Integer, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.CampaignListAsync
        Return MyBase.Channel.CampaignListAsync(CampaignID, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Sends the DataSet of changes and returns the service's DataSet as received.
    ''' </summary>
    Public Function SaveCampaignForPreviousCustomer(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements EmailReaderService.ws.wsMainSoap.SaveCampaignForPreviousCustomer
        Return MyBase.Channel.SaveCampaignForPreviousCustomer(dsChanges, strDealerCode)
    End Function
    
    Public Function SaveCampaignForPreviousCustomerAsync(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String) As System.Threading.Tasks.Task(Of System.Data.DataSet) Implements EmailReaderService.ws.wsMainSoap.SaveCampaignForPreviousCustomerAsync
        Return MyBase.Channel.SaveCampaignForPreviousCustomerAsync(dsChanges, strDealerCode)
    End Function
    
    ''' <summary>
    ''' Advanced-hidden contract member for SaveCampaign, taking the request message object
    ''' directly.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaveCampaign(ByVal request As EmailReaderService.ws.SaveCampaignRequest) As EmailReaderService.ws.SaveCampaignResponse Implements EmailReaderService.ws.wsMainSoap.SaveCampaign
        Return MyBase.Channel.SaveCampaign(request)
    End Function
    
    ''' <summary>
    ''' iErrorCount is ByRef: its incoming value is sent in the request and then replaced by the
    ''' response's iErrorCount. For example, a caller passing 0 whose response carries 3 sees 3
    ''' afterward; if the call throws, the variable keeps 0.
    ''' </summary>
    Public Function SaveCampaign(ByVal dsChanges As System.Data.DataSet, ByRef iErrorCount As Integer, ByVal strDealerCode As String) As System.Data.DataSet
        Dim inValue As EmailReaderService.ws.SaveCampaignRequest = New EmailReaderService.ws.SaveCampaignRequest()
        inValue.dsChanges = dsChanges
        ' The count is sent even though it is also an output, so a value left over from an earlier
        ' call travels to the service unless the caller resets it first.
        inValue.iErrorCount = iErrorCount
        inValue.strDealerCode = strDealerCode
        Dim retVal As EmailReaderService.ws.SaveCampaignResponse = CType(Me,EmailReaderService.ws.wsMainSoap).SaveCampaign(inValue)
        iErrorCount = retVal.iErrorCount
        Return retVal.SaveCampaignResult
    End Function
    
    ''' <summary>
    ''' Takes the request object directly. An async caller reads both iErrorCount and
    ''' SaveCampaignResult from the awaited response instead of receiving them through ByRef.
    ''' </summary>
    Public Function SaveCampaignAsync(ByVal request As EmailReaderService.ws.SaveCampaignRequest) As System.Threading.Tasks.Task(Of EmailReaderService.ws.SaveCampaignResponse) Implements EmailReaderService.ws.wsMainSoap.SaveCampaignAsync
        Return MyBase.Channel.SaveCampaignAsync(request)
    End Function
    
    ''' <summary>
    ''' Contract member for the compressed campaign save. It takes the request object directly, so
    ''' callers fill SaveCampaignCompressedRequest themselves and read the result from
    ''' SaveCampaignCompressedResponse.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function SaveCampaignCompressed(ByVal request As EmailReaderService.ws.SaveCampaignCompressedRequest) As EmailReaderService.ws.SaveCampaignCompressedResponse Implements EmailReaderService.ws.wsMainSoap.SaveCampaignCompressed
        Return MyBase.Channel.SaveCampaignCompressed(request)
    End Function
    
End Class
