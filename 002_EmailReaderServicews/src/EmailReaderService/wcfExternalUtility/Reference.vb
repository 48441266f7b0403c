' Defines the data contracts a WCF client uses to exchange messages with an external service.
' There are three envelope classes that wrap an array in BusinessObjectList together with a record
' count, error fields and a metadata string, a result that pairs a pending count with
' ProspectDetails records, and two small classes that hold only integers. DataContractSerializer
' reads and writes every class through its DataMember properties. Each class keeps unrecognized
' incoming XML in ExtensionData so it survives a round trip. Each DataMember setter raises
' PropertyChanged only when the stored value actually changes. The classes only store values and
' send notifications; they hold no other logic.
Option Strict On
Option Explicit On


Imports EmailReaderService.ws
Namespace Global.EmailReaderService.wcfExternalUtility
    
    ''' <summary>
    ''' Envelope whose BusinessObjectList is a plain Integer array. The Name and Namespace in the
    ''' DataContract attribute, not the VB class name, are what the serializer matches against the
    ''' XML, so both must stay exactly as written for this class to bind. SerializableAttribute also
    ''' lets the runtime's formatter-based serialization handle the class, which is where the
    ''' OptionalField and NonSerialized markers on the fields take effect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BusinessObjectOutOfint", [Namespace]:="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")>  _
    Public Class BusinessObjectOutOfint
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML members that this contract does not model. NonSerialized keeps formatter-based
        ''' serialization from touching it, while DataContractSerializer fills and writes it through
        ''' the ExtensionData property, so unknown data sent by the service is written back
        ''' unchanged.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization accept a stream that lacks this field
        ''' and leave it at its default, which is 0 here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ActualRecordsCountField As Integer
        
        ''' <summary>
        ''' Stays Nothing when the incoming message has no list element. This is distinct from an
        ''' empty array, so callers must check for Nothing before iterating or reading Length.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BusinessObjectListField() As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorCodeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorMessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsErrorField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MetaDataField As String
        
        ''' <summary>
        ''' Browsable(False) hides this property from designer property grids. It has no DataMember
        ''' attribute and its setter raises no PropertyChanged, so the serializer uses it only
        ''' through IExtensibleDataObject and never writes it as a member of its own.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No IsRequired or Order is given, so a missing element leaves the default value in place,
        ''' and members are written in alphabetical order of their names.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.ActualRecordsCountField
            End Get
            Set
                ' Value-type setters compare with Equals and skip both the store and the event
                ' when nothing changes. Starting from 0, setting ActualRecordsCount to 12 stores
                ' 12 and raises one event; setting 12 again does neither.
                If (Me.ActualRecordsCountField.Equals(value) <> true) Then
                    Me.ActualRecordsCountField = value
                    Me.RaisePropertyChanged("ActualRecordsCount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BusinessObjectList() As Integer()
            Get
                Return Me.BusinessObjectListField
            End Get
            Set
                ' Reference-type setters compare identity, not contents. Assigning a new array
                ' with the same elements still raises BusinessObjectList, while changing elements
                ' inside the existing array raises nothing, so listeners only see whole-array
                ' replacement.
                If (Object.ReferenceEquals(Me.BusinessObjectListField, value) <> true) Then
                    Me.BusinessObjectListField = value
                    Me.RaisePropertyChanged("BusinessObjectList")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorCode() As Integer
            Get
                Return Me.ErrorCodeField
            End Get
            Set
                If (Me.ErrorCodeField.Equals(value) <> true) Then
                    Me.ErrorCodeField = value
                    Me.RaisePropertyChanged("ErrorCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorMessage() As String
            Get
                Return Me.ErrorMessageField
            End Get
            Set
                ' Two separately built strings with equal text are different references, so
                ' reassigning a message with identical wording still stores it and raises
                ' ErrorMessage.
                If (Object.ReferenceEquals(Me.ErrorMessageField, value) <> true) Then
                    Me.ErrorMessageField = value
                    Me.RaisePropertyChanged("ErrorMessage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsError() As Boolean
            Get
                Return Me.IsErrorField
            End Get
            Set
                ' IsError is stored independently of ErrorCode and ErrorMessage. Setting one never
                ' changes or notifies for the others, so each flag reads exactly as the message
                ' supplied it.
                If (Me.IsErrorField.Equals(value) <> true) Then
                    Me.IsErrorField = value
                    Me.RaisePropertyChanged("IsError")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MetaData() As String
            Get
                ' MetaData is kept as an opaque string; nothing in this class parses or validates
                ' it.
                Return Me.MetaDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MetaDataField, value) <> true) Then
                    Me.MetaDataField = value
                    Me.RaisePropertyChanged("MetaData")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Single event fed by every DataMember setter. The argument carries the property name as a
        ''' literal string, so renaming a property without updating its RaisePropertyChanged call
        ''' leaves listeners that filter by name silently unnotified.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters are harmless on
            ' objects nobody observes. When handlers exist, they run synchronously inside the
            ' setter before it returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same envelope shape as BusinessObjectOutOfint, but BusinessObjectList holds
    ''' CampaignEmailTemplate records. The contract Name ends in a suffix that must be kept
    ''' character for character, because the serializer matches it against the service's element
    ''' name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BusinessObjectOutOfCampaignEmailTemplatet2eLgMXP", [Namespace]:="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")>  _
    Public Class BusinessObjectOutOfCampaignEmailTemplatet2eLgMXP
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ActualRecordsCountField As Integer
        
        ''' <summary>
        ''' Each element is deserialized by the rules of the CampaignEmailTemplate contract. The
        ''' array is Nothing when the element is absent, and it is a zero-length array when the
        ''' element is present but empty.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BusinessObjectListField() As CampaignEmailTemplate
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorCodeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorMessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsErrorField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MetaDataField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.ActualRecordsCountField
            End Get
            Set
                If (Me.ActualRecordsCountField.Equals(value) <> true) Then
                    Me.ActualRecordsCountField = value
                    Me.RaisePropertyChanged("ActualRecordsCount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BusinessObjectList() As CampaignEmailTemplate()
            Get
                Return Me.BusinessObjectListField
            End Get
            Set
                ' Replacing the list raises only BusinessObjectList. Listeners that watch
                ' ActualRecordsCount get no signal from this change, because each setter notifies
                ' only for its own property.
                If (Object.ReferenceEquals(Me.BusinessObjectListField, value) <> true) Then
                    Me.BusinessObjectListField = value
                    Me.RaisePropertyChanged("BusinessObjectList")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorCode() As Integer
            Get
                Return Me.ErrorCodeField
            End Get
            Set
                If (Me.ErrorCodeField.Equals(value) <> true) Then
                    Me.ErrorCodeField = value
                    Me.RaisePropertyChanged("ErrorCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorMessage() As String
            Get
                Return Me.ErrorMessageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ErrorMessageField, value) <> true) Then
                    Me.ErrorMessageField = value
                    Me.RaisePropertyChanged("ErrorMessage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsError() As Boolean
            Get
                Return Me.IsErrorField
            End Get
            Set
                ' As in the other envelopes, IsError changes notify only when the Boolean flips,
                ' for example from False to True. Setting True twice raises a single event.
                If (Me.IsErrorField.Equals(value) <> true) Then
                    Me.IsErrorField = value
                    Me.RaisePropertyChanged("IsError")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MetaData() As String
            Get
                Return Me.MetaDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MetaDataField, value) <> true) Then
                    Me.MetaDataField = value
                    Me.RaisePropertyChanged("MetaData")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Protected so that a derived class can raise notifications for properties it adds,
            ' using the same event.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds three integers and no list, error or metadata members. Its contract namespace differs
    ''' from the envelopes', and both name and namespace must match the service for the values to be
    ''' read on the other side.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CampaignEmailSendSearchParam", [Namespace]:="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Marketing")>  _
    Public Class CampaignEmailSendSearchParam
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Integer members cannot be Nothing, and DataMember writes default values unless
        ''' EmitDefaultValue is set to False. An unset BatchSize is therefore sent as 0, and the
        ''' receiver cannot tell it apart from an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BatchSizeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CampaignIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TimeIntervalField As Integer
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BatchSize() As Integer
            Get
                Return Me.BatchSizeField
            End Get
            Set
                ' Starting from 0, setting BatchSize to 50 stores it and raises BatchSize once;
                ' setting 50 again leaves the object and its listeners untouched.
                If (Me.BatchSizeField.Equals(value) <> true) Then
                    Me.BatchSizeField = value
                    Me.RaisePropertyChanged("BatchSize")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CampaignID() As Integer
            Get
                Return Me.CampaignIDField
            End Get
            Set
                ' CampaignID follows the same rule: an assignment equal to the current value,
                ' including the initial 0, raises no event.
                If (Me.CampaignIDField.Equals(value) <> true) Then
                    Me.CampaignIDField = value
                    Me.RaisePropertyChanged("CampaignID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TimeInterval() As Integer
            Get
                Return Me.TimeIntervalField
            End Get
            Set
                If (Me.TimeIntervalField.Equals(value) <> true) Then
                    Me.TimeIntervalField = value
                    Me.RaisePropertyChanged("TimeInterval")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Third envelope; its BusinessObjectList holds EmaiCampaignProspectResult objects, each
    ''' carrying its own ProspectDetails array. Reading every prospect therefore means walking two
    ''' levels of arrays, and either level may be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BusinessObjectOutOfEmaiCampaignProspectResultt2eLgMXP", [Namespace]:="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")>  _
    Public Class BusinessObjectOutOfEmaiCampaignProspectResultt2eLgMXP
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ActualRecordsCountField As Integer
        
        ''' <summary>
        ''' Element type is the EmaiCampaignProspectResult contract declared later in this
        ''' namespace, so changing that class changes what this envelope can deserialize.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BusinessObjectListField() As EmaiCampaignProspectResult
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorCodeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorMessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsErrorField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MetaDataField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.ActualRecordsCountField
            End Get
            Set
                If (Me.ActualRecordsCountField.Equals(value) <> true) Then
                    Me.ActualRecordsCountField = value
                    Me.RaisePropertyChanged("ActualRecordsCount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BusinessObjectList() As EmaiCampaignProspectResult()
            Get
                Return Me.BusinessObjectListField
            End Get
            Set
                ' Only reference identity matters here: a second response that deserializes to a
                ' new array always raises BusinessObjectList, even if its contents match the old
                ' one.
                If (Object.ReferenceEquals(Me.BusinessObjectListField, value) <> true) Then
                    Me.BusinessObjectListField = value
                    Me.RaisePropertyChanged("BusinessObjectList")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorCode() As Integer
            Get
                Return Me.ErrorCodeField
            End Get
            Set
                If (Me.ErrorCodeField.Equals(value) <> true) Then
                    Me.ErrorCodeField = value
                    Me.RaisePropertyChanged("ErrorCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorMessage() As String
            Get
                Return Me.ErrorMessageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ErrorMessageField, value) <> true) Then
                    Me.ErrorMessageField = value
                    Me.RaisePropertyChanged("ErrorMessage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsError() As Boolean
            Get
                Return Me.IsErrorField
            End Get
            Set
                If (Me.IsErrorField.Equals(value) <> true) Then
                    Me.IsErrorField = value
                    Me.RaisePropertyChanged("IsError")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MetaData() As String
            Get
                Return Me.MetaDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MetaDataField, value) <> true) Then
                    Me.MetaDataField = value
                    Me.RaisePropertyChanged("MetaData")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs a count with an array of ProspectDetails. The count is stored as its own member and is
    ''' never derived from the array length, so the two are independent values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="EmaiCampaignProspectResult", [Namespace]:="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.External")>  _
    Public Class EmaiCampaignProspectResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Kept exactly as received. A message whose Prospects has length 3 may carry any
        ''' PendingProspectCount, because nothing here compares the two.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PendingProspectCountField As Integer
        
        ''' <summary>
        ''' Nothing when the Prospects element is absent, so check it before iterating.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProspectsField() As ProspectDetails
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PendingProspectCount() As Integer
            Get
                Return Me.PendingProspectCountField
            End Get
            Set
                If (Me.PendingProspectCountField.Equals(value) <> true) Then
                    Me.PendingProspectCountField = value
                    Me.RaisePropertyChanged("PendingProspectCount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Prospects() As ProspectDetails()
            Get
                Return Me.ProspectsField
            End Get
            Set
                ' Setting the same array instance again is ignored; a different instance, even an
                ' empty one replacing Nothing, raises Prospects.
                If (Object.ReferenceEquals(Me.ProspectsField, value) <> true) Then
                    Me.ProspectsField = value
                    Me.RaisePropertyChanged("Prospects")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds a single integer and lives in its own contract namespace. Like the other classes, the
    ''' Name and Namespace strings must match the service exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RentalEmailDetailsParams", [Namespace]:="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Email")>  _
    Public Class RentalEmailDetailsParams
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' An unset id is written as 0 rather than omitted, for the same default-value reason as
        ''' the integers in CampaignEmailSendSearchParam.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RentalBookingDetailIdField As Integer
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RentalBookingDetailId() As Integer
            Get
                Return Me.RentalBookingDetailIdField
            End Get
            Set
                ' Setting RentalBookingDetailId to its current value, including 0 on a new object,
                ' raises nothing.
                If (Me.RentalBookingDetailIdField.Equals(value) <> true) Then
                    Me.RentalBookingDetailIdField = value
                    Me.RaisePropertyChanged("RentalBookingDetailId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each of the six classes declares its own event and raiser instead of sharing a base
        ''' class, so any change to notification behavior has to be repeated in every one of them.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
