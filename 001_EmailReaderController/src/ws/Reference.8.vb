' Defines the request and reply messages for a SOAP service's operations, one class per message,
' with every body wrapped in a named element inside one shared XML namespace. A caller fills a
' request class in one of two ways: use the empty constructor and set the fields one at a time, or
' pass every value to the full constructor. The channel then writes each public field as a body
' element in the sequence set by its Order value. The reply arrives as the matching class, whose
' fields hold the decoded results; byte-array results travel as base64 text and DataSet members
' travel as their XML form. The classes share no state and never call each other, so a request is
' paired with its reply only through their wrapper names.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws

    ''' <summary>
    ''' Reply message for the SaleOrderDataByteList operation. Because IsWrapped is true, the body
    ''' is enclosed in a SaleOrderDataByteListResponse element in the service namespace, so changing
    ''' WrapperName or WrapperNamespace stops incoming replies from matching this class.
    ''' DebuggerStepThrough makes the debugger step over its constructors, and EditorBrowsable
    ''' Advanced keeps it out of the default member lists in the editor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderDataByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderDataByteListResponse

        ''' <summary>
        ''' This is the only body element. Its XmlElement DataType of base64Binary means the bytes
        ''' are carried as base64 text, so three bytes become four characters on the wire and are
        ''' turned back into the same three bytes here. Interpreting the decoded bytes is left to
        ''' the code that reads this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderDataByteListResult() As Byte

        ''' <summary>
        ''' The serializer uses this empty constructor to create the object before filling the field
        ''' from the incoming body, so the array is Nothing until the body has been read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The parameter shares the field's name, so the Me qualifier is what selects the field.
        ''' The array reference is stored as given, so later changes to the caller's array show
        ''' through this field.
        ''' </summary>
        Public Sub New(ByVal SaleOrderDataByteListResult() As Byte)
            MyBase.New
            Me.SaleOrderDataByteListResult = SaleOrderDataByteListResult
        End Sub
    End Class

    ''' <summary>
    ''' Request message for the operation named by WrapperName, which has no Response suffix. Its
    ''' three fields go out as child elements in the order SaleOrderID, strDealerCode, ChannelID,
    ''' matching their Order values 0, 1 and 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderDataByteListWithoutTrackables", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderDataByteListWithoutTrackables

        ''' <summary>
        ''' Order values fix the element sequence on the wire. Swapping two Order numbers still
        ''' compiles, but it changes the message the service receives, so they must stay in step
        ''' with the service's expected layout.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SaleOrderID As Integer

        ''' <summary>
        ''' Every request class in this file except DBReadNewUpdatesRequest carries strDealerCode.
        ''' Nothing here keeps the value between calls, so each new message has to be given it
        ''' again.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String

        ''' <summary>
        ''' An Integer cannot be Nothing, so an unset ChannelID goes out as 0, and the service sees
        ''' no difference between that and a 0 set on purpose.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ChannelID As Integer

        ''' <summary>
        ''' Needed by the serializer. Callers who prefer to set the fields one at a time can also
        ''' use it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Parameters follow the Order values 0 to 2, so a positional call such as New(10, code, 2)
        ''' sends SaleOrderID 10, then the code, then ChannelID 2.
        ''' </summary>
        Public Sub New(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal ChannelID As Integer)
            MyBase.New
            Me.SaleOrderID = SaleOrderID
            Me.strDealerCode = strDealerCode
            Me.ChannelID = ChannelID
        End Sub
    End Class

    ''' <summary>
    ''' Despite the 1 suffix on the class name, its WrapperName ends in Response, which makes this
    ''' the reply to SaleOrderDataByteListWithoutTrackables. Because class name and wrapper name
    ''' differ, match replies by WrapperName rather than by class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderDataByteListWithoutTrackablesResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderDataByteListWithoutTrackables1

        ''' <summary>
        ''' The result bytes arrive as base64 text and are decoded back into this array before the
        ''' caller sees them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderDataByteListWithoutTrackablesResult() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Keeps the array reference passed in; the contents are not duplicated.
        ''' </summary>
        Public Sub New(ByVal SaleOrderDataByteListWithoutTrackablesResult() As Byte)
            MyBase.New
            Me.SaleOrderDataByteListWithoutTrackablesResult = SaleOrderDataByteListWithoutTrackablesResult
        End Sub
    End Class

    ''' <summary>
    ''' Has the same three fields in the same order as SaleOrderDataByteListWithoutTrackables. Only
    ''' the wrapper name differs, and it selects an operation whose reply carries a DataSet instead
    ''' of a byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderDataListWithoutTrackables", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderDataListWithoutTrackables

        ''' <summary>
        ''' These three fields mirror the byte-list request exactly, so a change to one request's
        ''' layout does not carry over to the other automatically.
        ''' </summary>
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
        ''' Arguments are taken in wire order: SaleOrderID, then dealer code, then ChannelID.
        ''' </summary>
        Public Sub New(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal ChannelID As Integer)
            MyBase.New
            Me.SaleOrderID = SaleOrderID
            Me.strDealerCode = strDealerCode
            Me.ChannelID = ChannelID
        End Sub
    End Class

    ''' <summary>
    ''' Reply to SaleOrderDataListWithoutTrackables. Like the byte-list reply above, it has a 1
    ''' suffix on the class name while its wrapper name ends in Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderDataListWithoutTrackablesResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleOrderDataListWithoutTrackables1

        ''' <summary>
        ''' A DataSet body member is serialized through the DataSet's own XML form, so its tables
        ''' and rows travel as XML rather than as base64 bytes like the other result fields in this
        ''' file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SaleOrderDataListWithoutTrackablesResult As System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The DataSet is held by reference, so any edits made to it after construction are what
        ''' get serialized.
        ''' </summary>
        Public Sub New(ByVal SaleOrderDataListWithoutTrackablesResult As System.Data.DataSet)
            MyBase.New
            Me.SaleOrderDataListWithoutTrackablesResult = SaleOrderDataListWithoutTrackablesResult
        End Sub
    End Class

    ''' <summary>
    ''' Sends four fields in Order 0 to 3: EmployeeID, SiteID, ApplicationId and strDealerCode.
    ''' InitialisationRetailSecondaryByteListRequest has the identical field set and differs only in
    ''' wrapper name, so the wrapper alone decides which of the two operations runs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InitialisationRetailPrimaryByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class InitialisationRetailPrimaryByteListRequest

        ''' <summary>
        ''' The three Integer identifiers default to 0. A caller who uses the empty constructor and
        ''' forgets one of them still sends a value, 0, rather than leaving the element out.
        ''' </summary>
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

        ''' <summary>
        ''' Arguments are taken in wire order. For example, New(5, 2, 1, code) yields EmployeeID 5,
        ''' SiteID 2, ApplicationId 1, then the dealer code.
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
    ''' Reply to InitialisationRetailPrimaryByteList, holding one base64-encoded byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InitialisationRetailPrimaryByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class InitialisationRetailPrimaryByteListResponse

        ''' <summary>
        ''' Decoded from base64 on arrival; the class does not read or check the contents.
        ''' </summary>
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
    ''' Has the same shape as the Primary request. To call the other operation, a caller must switch
    ''' to the other class, because the class's WrapperName, not its fields, names the operation.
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

        ''' <summary>
        ''' Arguments follow the same Order 0 to 3 as the Primary request's constructor, so the two
        ''' can be swapped without reordering arguments.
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
    ''' Reply to InitialisationRetailSecondaryByteList, holding one base64-encoded byte array.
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
    ''' Unlike the classes above, it has no EditorBrowsable attribute and no strDealerCode. Its two
    ''' latest-version fields also appear in DBReadNewUpdatesResponse, so a caller sends its own
    ''' values here and reads the service's values back from the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DBReadNewUpdates", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DBReadNewUpdatesRequest

        ''' <summary>
        ''' Only sent; DBReadNewUpdatesResponse has no matching field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public intCurrentVersion As Integer

        ''' <summary>
        ''' Sent here and returned separately in the reply. Writing to this field does not update
        ''' the reply's copy, and reading this field does not show the reply's value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public intLatestVersion As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strLatestVersionDescription As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Arguments are taken in wire order: the current version, then the latest version, then
        ''' its description.
        ''' </summary>
        Public Sub New(ByVal intCurrentVersion As Integer, ByVal intLatestVersion As Integer, ByVal strLatestVersionDescription As String)
            MyBase.New
            Me.intCurrentVersion = intCurrentVersion
            Me.intLatestVersion = intLatestVersion
            Me.strLatestVersionDescription = strLatestVersionDescription
        End Sub
    End Class

    ''' <summary>
    ''' Reply to DBReadNewUpdates. It has no EditorBrowsable attribute, like its request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DBReadNewUpdatesResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DBReadNewUpdatesResponse

        ''' <summary>
        ''' An array of strings serialized as a sequence of child elements at Order 0. The returned
        ''' version number and description follow it at Order 1 and 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DBReadNewUpdatesResult() As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public intLatestVersion As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strLatestVersionDescription As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The arguments line up with Order 0 to 2: the string array first, then the two returned
        ''' version fields.
        ''' </summary>
        Public Sub New(ByVal DBReadNewUpdatesResult() As String, ByVal intLatestVersion As Integer, ByVal strLatestVersionDescription As String)
            MyBase.New
            Me.DBReadNewUpdatesResult = DBReadNewUpdatesResult
            Me.intLatestVersion = intLatestVersion
            Me.strLatestVersionDescription = strLatestVersionDescription
        End Sub
    End Class

    ''' <summary>
    ''' Sends a Boolean flag and the dealer code. The reply repeats bIsMandatory after its own
    ''' Boolean result, so the flag travels both ways.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DBUpdateAvailable", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DBUpdateAvailableRequest

        ''' <summary>
        ''' A Boolean defaults to False, so a request made with the empty constructor sends False
        ''' unless the flag is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public bIsMandatory As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Arguments are taken in wire order: the flag, then the dealer code.
        ''' </summary>
        Public Sub New(ByVal bIsMandatory As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.bIsMandatory = bIsMandatory
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply to DBUpdateAvailable, holding two Booleans and nothing else.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DBUpdateAvailableResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DBUpdateAvailableResponse

        ''' <summary>
        ''' The result comes first at Order 0. The bIsMandatory that follows is separate from the
        ''' request's field, so the caller must read it from here to see the returned value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DBUpdateAvailableResult As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bIsMandatory As Boolean

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Arguments are taken in wire order: the result, then the returned flag.
        ''' </summary>
        Public Sub New(ByVal DBUpdateAvailableResult As Boolean, ByVal bIsMandatory As Boolean)
            MyBase.New
            Me.DBUpdateAvailableResult = DBUpdateAvailableResult
            Me.bIsMandatory = bIsMandatory
        End Sub
    End Class

    ''' <summary>
    ''' Like DBUpdateAvailable, but it also sends a DataSet. The reply returns bIsMandatory and
    ''' dsDealerDetails, but not strDealerCode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DBUpdateAvailableWithDetails", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DBUpdateAvailableWithDetailsRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public bIsMandatory As Boolean

        ''' <summary>
        ''' Sits at Order 1, between the flag and the dealer code, so the dealer code is the last
        ''' element in this request. The DataSet travels in its XML form.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public dsDealerDetails As System.Data.DataSet

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Arguments are taken in wire order: flag, DataSet, dealer code. The DataSet is held by
        ''' reference until the message is written.
        ''' </summary>
        Public Sub New(ByVal bIsMandatory As Boolean, ByVal dsDealerDetails As System.Data.DataSet, ByVal strDealerCode As String)
            MyBase.New
            Me.bIsMandatory = bIsMandatory
            Me.dsDealerDetails = dsDealerDetails
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply to DBUpdateAvailableWithDetails: a Boolean result followed by the flag and DataSet
    ''' that were also sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DBUpdateAvailableWithDetailsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DBUpdateAvailableWithDetailsResponse

        ''' <summary>
        ''' The result is first at Order 0, ahead of the two fields that echo names from the
        ''' request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DBUpdateAvailableWithDetailsResult As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bIsMandatory As Boolean

        ''' <summary>
        ''' This is a new DataSet built from the reply body, not the request's DataSet object, so
        ''' changes made to the one sent are not reflected here unless the service returns them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public dsDealerDetails As System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Arguments are taken in wire order: result, flag, DataSet.
        ''' </summary>
        Public Sub New(ByVal DBUpdateAvailableWithDetailsResult As Boolean, ByVal bIsMandatory As Boolean, ByVal dsDealerDetails As System.Data.DataSet)
            MyBase.New
            Me.DBUpdateAvailableWithDetailsResult = DBUpdateAvailableWithDetailsResult
            Me.bIsMandatory = bIsMandatory
            Me.dsDealerDetails = dsDealerDetails
        End Sub
    End Class

    ''' <summary>
    ''' Request by sale order ID and dealer code, answered with a DataSet.
    ''' DealerReturnReceiveOpenSelectedCompressedRequest takes more fields and is answered with
    ''' bytes instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnReceiveOpenSelected", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerReturnReceiveOpenSelectedRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SaleOrderID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Arguments are taken in wire order: the ID, then the dealer code.
        ''' </summary>
        Public Sub New(ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.SaleOrderID = SaleOrderID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply to DealerReturnReceiveOpenSelected, holding one DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnReceiveOpenSelectedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerReturnReceiveOpenSelectedResponse

        ''' <summary>
        ''' Serialized through the DataSet's XML form, unlike the Compressed reply, which carries a
        ''' base64 byte array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DealerReturnReceiveOpenSelectedResult As System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal DealerReturnReceiveOpenSelectedResult As System.Data.DataSet)
            MyBase.New
            Me.DealerReturnReceiveOpenSelectedResult = DealerReturnReceiveOpenSelectedResult
        End Sub
    End Class

    ''' <summary>
    ''' Mixes Boolean flags with the two IDs. The Order runs SaleOrderID, GetCustomerInfo,
    ''' GetInvoiceData, InvoiceID, GetSaleData, strDealerCode, and the constructor takes them in
    ''' that sequence, so swapping two adjacent Booleans still compiles but sends different flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnReceiveOpenSelectedCompressed", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerReturnReceiveOpenSelectedCompressedRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SaleOrderID As Integer

        ''' <summary>
        ''' All three Boolean fields default to False, so a request built with the empty constructor
        ''' sends every flag as False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public GetCustomerInfo As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public GetInvoiceData As Boolean

        ''' <summary>
        ''' InvoiceID sits at Order 3, between two of the flags. An unset value goes out as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public InvoiceID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public GetSaleData As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Six positional arguments in wire order. New(7, True, False, 0, True, code) sends
        ''' SaleOrderID 7, GetCustomerInfo True, GetInvoiceData False, InvoiceID 0 and GetSaleData
        ''' True.
        ''' </summary>
        Public Sub New(ByVal SaleOrderID As Integer, ByVal GetCustomerInfo As Boolean, ByVal GetInvoiceData As Boolean, ByVal InvoiceID As Integer, ByVal GetSaleData As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.SaleOrderID = SaleOrderID
            Me.GetCustomerInfo = GetCustomerInfo
            Me.GetInvoiceData = GetInvoiceData
            Me.InvoiceID = InvoiceID
            Me.GetSaleData = GetSaleData
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply to DealerReturnReceiveOpenSelectedCompressed, holding one base64-encoded byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnReceiveOpenSelectedCompressedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerReturnReceiveOpenSelectedCompressedResponse

        ''' <summary>
        ''' Arrives as base64 text and is decoded to bytes. This class does not interpret those
        ''' bytes further.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public DealerReturnReceiveOpenSelectedCompressedResult() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal DealerReturnReceiveOpenSelectedCompressedResult() As Byte)
            MyBase.New
            Me.DealerReturnReceiveOpenSelectedCompressedResult = DealerReturnReceiveOpenSelectedCompressedResult
        End Sub
    End Class

    ''' <summary>
    ''' Search request with eight fields in Order 0 to 7. It has two Integer IDs, a restricted
    ''' employee ID, two Strings, a date range and the dealer code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IncompleteReturnOrderSearchforManager", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class IncompleteReturnOrderSearchforManagerRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iSiteID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iChannelID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public RestrictedEmployeeID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public sSaleOrderRef As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public sCustomerName As String

        ''' <summary>
        ''' A Date cannot be Nothing, so a start or end date left unset is sent as the Date default
        ''' value, DateTime.MinValue, rather than being left out of the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public dtStartDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public dtEndDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Eight positional arguments in wire order. The two Dates are adjacent, so swapping start
        ''' and end still compiles and sends the range reversed.
        ''' </summary>
        Public Sub New(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal RestrictedEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal sCustomerName As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String)
            MyBase.New
            Me.iSiteID = iSiteID
            Me.iChannelID = iChannelID
            Me.RestrictedEmployeeID = RestrictedEmployeeID
            Me.sSaleOrderRef = sSaleOrderRef
            Me.sCustomerName = sCustomerName
            Me.dtStartDate = dtStartDate
            Me.dtEndDate = dtEndDate
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply to IncompleteReturnOrderSearchforManager, holding one base64-encoded byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IncompleteReturnOrderSearchforManagerResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class IncompleteReturnOrderSearchforManagerResponse

        ''' <summary>
        ''' Decoded from base64 on arrival. An empty array and Nothing are different values for code
        ''' that checks this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public IncompleteReturnOrderSearchforManagerResult() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal IncompleteReturnOrderSearchforManagerResult() As Byte)
            MyBase.New
            Me.IncompleteReturnOrderSearchforManagerResult = IncompleteReturnOrderSearchforManagerResult
        End Sub
    End Class

    ''' <summary>
    ''' The widest request in this file: thirteen fields with Order 0 to 12, made up of seven
    ''' Strings, four Integers and two Dates. The constructor takes all thirteen in that same order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleReturnSearchByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleReturnSearchByteRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public sSaleOrderRef As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sInvoiceRef As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public iSiteID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iOrderStatusID As Integer

        ''' <summary>
        ''' The same Date default rule applies here as in the manager search: an unset bound goes
        ''' out as DateTime.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public dtStartDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public dtEndDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public sProductCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public sPostCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public sCustomerName As String

        ''' <summary>
        ''' iEmployeeID at Order 9 and RestrictedEmployeeID at Order 11 are separate employee
        ''' fields, with Mobile between them. Setting one does not fill the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public iEmployeeID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public Mobile As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public RestrictedEmployeeID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Thirteen positional arguments in wire order. In New(ref, inv, 3, 1, start, end, ...), 3
        ''' goes to iSiteID and 1 to iOrderStatusID, so Integers passed in the wrong slots compile
        ''' but send the wrong values.
        ''' </summary>
        Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.sSaleOrderRef = sSaleOrderRef
            Me.sInvoiceRef = sInvoiceRef
            Me.iSiteID = iSiteID
            Me.iOrderStatusID = iOrderStatusID
            Me.dtStartDate = dtStartDate
            Me.dtEndDate = dtEndDate
            Me.sProductCode = sProductCode
            Me.sPostCode = sPostCode
            Me.sCustomerName = sCustomerName
            Me.iEmployeeID = iEmployeeID
            Me.Mobile = Mobile
            Me.RestrictedEmployeeID = RestrictedEmployeeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply to SaleReturnSearchByte, holding one base64-encoded byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleReturnSearchByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleReturnSearchByteResponse

        ''' <summary>
        ''' Arrives as base64 text and is decoded into this array before the caller reads it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleReturnSearchByteResult() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Keeps the array reference passed in, so later changes to that array show through this
        ''' field.
        ''' </summary>
        Public Sub New(ByVal SaleReturnSearchByteResult() As Byte)
            MyBase.New
            Me.SaleReturnSearchByteResult = SaleReturnSearchByteResult
        End Sub
    End Class

End Namespace
