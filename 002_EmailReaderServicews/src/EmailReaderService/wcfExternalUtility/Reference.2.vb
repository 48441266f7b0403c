' Defines five serializable data contract classes exchanged with a WCF service about rental
' emails: a search parameter carrying a rental booking id, two result wrappers, and the item types
' those wrappers hold. Each wrapper pairs an array of items with a record count, an error flag, an
' error code, an error message and a metadata string, so one response can carry data and error
' state together. Every data property stores a new value only when it differs from the current
' one, and then raises PropertyChanged with its own name. Each class also has an ExtensionData
' slot that keeps members the contract does not declare, so they survive being read and sent
' again.
Option Strict On
Option Explicit On

Imports EmailReaderService.ws
Imports System

Namespace Global.EmailReaderService.wcfExternalUtility
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BusinessObjectOutOfRentalEmailDetailsDbrSBaXy", [Namespace]:="http://schemas.datacon"& _ 
        "tract.org/2004/07/Calritro.Business.Models"),  _
     System.SerializableAttribute()>  _
    Partial Public Class BusinessObjectOutOfRentalEmailDetailsDbrSBaXy
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML members that the DataContractSerializer reads but this contract does not
        ''' declare. It is marked NonSerialized so the Serializable formatter path skips it, and the
        ''' class reaches it through the ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets the Serializable formatter path accept a stream that lacks this
        ''' field, leaving it at its default of 0 instead of failing. The same holds for every field
        ''' tagged this way in these classes.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ActualRecordsCountField As Integer
        
        ''' <summary>
        ''' Stays Nothing when the response carries no list, so callers must check for Nothing
        ''' before looping. ActualRecordsCount is a separate value and is not derived from this
        ''' array's length anywhere in this class.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BusinessObjectListField() As RentalEmailDetails
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorCodeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorMessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsErrorField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MetaDataField As String
        
        ''' <summary>
        ''' The setter stores the value without comparing it or raising PropertyChanged, unlike the
        ''' data properties. It carries no DataMember attribute, so it is never written as an
        ''' element of its own.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember with no Name makes the wire element name equal to the property name, so
        ''' renaming this property changes the contract the service expects.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ActualRecordsCount() As Integer
            Get
                Return Me.ActualRecordsCountField
            End Get
            Set
                ' Integers are compared by value. If the count is already 12, setting 12 does
                ' nothing, while setting 15 stores it and raises one PropertyChanged for
                ' "ActualRecordsCount".
                If (Me.ActualRecordsCountField.Equals(value) <> true) Then
                    Me.ActualRecordsCountField = value
                    Me.RaisePropertyChanged("ActualRecordsCount")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BusinessObjectList() As RentalEmailDetails()
            Get
                Return Me.BusinessObjectListField
            End Get
            Set
                ' Arrays are compared by reference. Assigning a new array with the same items
                ' still raises the event, while changing elements inside the current array raises
                ' nothing, because the setter never runs.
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
                ' ErrorCode is stored independently of IsError and ErrorMessage. Nothing in this
                ' class keeps the three consistent, so whoever fills or reads the wrapper decides
                ' how they relate.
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
                ' Strings are compared by reference, not by text. Two distinct String instances
                ' holding the same characters count as a change and raise the event, while
                ' assigning Nothing over Nothing does not.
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
                ' Booleans are compared by value, so changing False to True raises "IsError" once,
                ' and setting True again raises nothing.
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
                ' MetaData is kept as an opaque string; this class neither parses nor validates
                ' it.
                If (Object.ReferenceEquals(Me.MetaDataField, value) <> true) Then
                    Me.MetaDataField = value
                    Me.RaisePropertyChanged("MetaData")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners attached here receive the name of each data property that changed. The event
        ''' is never raised for ExtensionData.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters that run while the
        ''' serializer builds the object notify no one. The name passed must match the property name
        ''' exactly, or data binding will not pick up the change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RentalEmailDetails", [Namespace]:="http://schemas.datacontract.org/2004/07/Calritro"& _ 
        ".Business.Models.Email"),  _
     System.SerializableAttribute()>  _
    Partial Public Class RentalEmailDetails
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Plays the same role as in the wrapper class: it keeps undeclared members of each item
        ''' element so they survive a round trip.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Every member of this item type is a String, so numbers, phone numbers and dates arrive
        ''' as text and are neither validated nor converted here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddressField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustmorNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DIDNewNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DIDPhoneNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DIDSerialField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmailField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PhoneNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ProductNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RentalPeriodField As String
        
        ''' <summary>
        ''' The swap date and time is kept as text. Any parsing or formatting is left to the caller,
        ''' and an empty or Nothing value passes through unchanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SimSwapDateTimeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SimSwpPhoneNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SimSwpSiteField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TravalLocationField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TravalPeriodField As String
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Address() As String
            Get
                Return Me.AddressField
            End Get
            Set
                ' Uses the same reference comparison as the other String setters, so equal text in
                ' a new instance still raises "Address".
                If (Object.ReferenceEquals(Me.AddressField, value) <> true) Then
                    Me.AddressField = value
                    Me.RaisePropertyChanged("Address")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The property name doubles as the wire element name, so its spelling must stay as it is
        ''' to keep matching what the service sends.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CustmorName() As String
            Get
                Return Me.CustmorNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CustmorNameField, value) <> true) Then
                    Me.CustmorNameField = value
                    Me.RaisePropertyChanged("CustmorName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DIDNewNumber() As String
            Get
                Return Me.DIDNewNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DIDNewNumberField, value) <> true) Then
                    Me.DIDNewNumberField = value
                    Me.RaisePropertyChanged("DIDNewNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DIDPhoneNumber() As String
            Get
                Return Me.DIDPhoneNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DIDPhoneNumberField, value) <> true) Then
                    Me.DIDPhoneNumberField = value
                    Me.RaisePropertyChanged("DIDPhoneNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DIDSerial() As String
            Get
                Return Me.DIDSerialField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DIDSerialField, value) <> true) Then
                    Me.DIDSerialField = value
                    Me.RaisePropertyChanged("DIDSerial")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Holds the address text only; this class does not check its format, and an empty or
        ''' Nothing value is accepted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Email() As String
            Get
                Return Me.EmailField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EmailField, value) <> true) Then
                    Me.EmailField = value
                    Me.RaisePropertyChanged("Email")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PhoneNumber() As String
            Get
                Return Me.PhoneNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PhoneNumberField, value) <> true) Then
                    Me.PhoneNumberField = value
                    Me.RaisePropertyChanged("PhoneNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ProductName() As String
            Get
                Return Me.ProductNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ProductNameField, value) <> true) Then
                    Me.ProductNameField = value
                    Me.RaisePropertyChanged("ProductName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RentalPeriod() As String
            Get
                Return Me.RentalPeriodField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RentalPeriodField, value) <> true) Then
                    Me.RentalPeriodField = value
                    Me.RaisePropertyChanged("RentalPeriod")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SimSwapDateTime() As String
            Get
                Return Me.SimSwapDateTimeField
            End Get
            Set
                ' Because the comparison is by reference, re-reading the same timestamp text from
                ' a new response still raises "SimSwapDateTime", even though nothing visible
                ' changed.
                If (Object.ReferenceEquals(Me.SimSwapDateTimeField, value) <> true) Then
                    Me.SimSwapDateTimeField = value
                    Me.RaisePropertyChanged("SimSwapDateTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SimSwpPhoneNumber() As String
            Get
                Return Me.SimSwpPhoneNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SimSwpPhoneNumberField, value) <> true) Then
                    Me.SimSwpPhoneNumberField = value
                    Me.RaisePropertyChanged("SimSwpPhoneNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SimSwpSite() As String
            Get
                Return Me.SimSwpSiteField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SimSwpSiteField, value) <> true) Then
                    Me.SimSwpSiteField = value
                    Me.RaisePropertyChanged("SimSwpSite")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Like CustmorName, this spelling is part of the contract, and renaming the property would
        ''' stop it from matching incoming data.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TravalLocation() As String
            Get
                Return Me.TravalLocationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TravalLocationField, value) <> true) Then
                    Me.TravalLocationField = value
                    Me.RaisePropertyChanged("TravalLocation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TravalPeriod() As String
            Get
                Return Me.TravalPeriodField
            End Get
            Set
                ' This is the last data member of the item type. Adding a new member here means
                ' adding a DataMember property, and the service must send an element with the same
                ' name for the new member to be filled.
                If (Object.ReferenceEquals(Me.TravalPeriodField, value) <> true) Then
                    Me.TravalPeriodField = value
                    Me.RaisePropertyChanged("TravalPeriod")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every data setter of RentalEmailDetails when its value changes, carrying that
        ''' property's name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived code or other parts of this partial class can raise the event with
        ''' a matching property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RentalDocumentEmailSe"& _ 
        "ndDetailSearchParam", [Namespace]:="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.External"),  _
     System.SerializableAttribute()>  _
    Partial Public Class RentalDocumentEmailSendDetailSearchParam
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keeps any members sent with the search parameter that this class does not declare.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Left at 0 when unset. The class rejects neither 0 nor negative ids, so any range rule
        ''' belongs to the service.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RentalBookingIdField As Integer
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the only data member the search parameter declares, so the booking id is the one
        ''' value this request type carries besides extension data.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RentalBookingId() As Integer
            Get
                Return Me.RentalBookingIdField
            End Get
            Set
                ' Compared by value: changing the id from 0 to 42 raises "RentalBookingId" once,
                ' and setting 42 again raises nothing.
                If (Me.RentalBookingIdField.Equals(value) <> true) Then
                    Me.RentalBookingIdField = value
                    Me.RaisePropertyChanged("RentalBookingId")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="BusinessObjectOutOfRe"& _ 
        "ntalDocumentEmailSendDetailResultt2eLgMXP", [Namespace]:="http://schemas.datacon"& _ 
        "tract.org/2004/07/Calritro.Business.Models"),  _
     System.SerializableAttribute()>  _
    Partial Public Class BusinessObjectOutOfRentalDocumentEmailSendDetailResultt2eLgMXP
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Has the same wrapper shape as BusinessObjectOutOfRentalEmailDetailsDbrSBaXy, but holds
        ''' RentalDocumentEmailSendDetailResult items instead of RentalEmailDetails.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ActualRecordsCountField As Integer
        
        ''' <summary>
        ''' Stays Nothing when the response has no list. It is unrelated to ActualRecordsCount
        ''' unless the caller sets both.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BusinessObjectListField() As RentalDocumentEmailSendDetailResult
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorCodeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorMessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsErrorField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MetaDataField As String
        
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
        
        ''' <summary>
        ''' The same reference rule as the other wrapper applies: a new array instance always raises
        ''' the event, and edits inside the existing array raise none.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BusinessObjectList() As RentalDocumentEmailSendDetailResult()
            Get
                Return Me.BusinessObjectListField
            End Get
            Set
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
                ' Compared by value, so repeating the same code raises nothing. IsError is not
                ' updated from this value.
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
                ' A reference comparison, so a freshly built message with the same text still
                ' raises "ErrorMessage".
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
                ' Setting IsError leaves ErrorCode and ErrorMessage untouched; each of the three
                ' must be set on its own.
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
                ' Stored as given, with no parsing. A reference comparison decides whether
                ' "MetaData" is raised.
                If (Object.ReferenceEquals(Me.MetaDataField, value) <> true) Then
                    Me.MetaDataField = value
                    Me.RaisePropertyChanged("MetaData")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners receive the names of the wrapper's data properties as they change, but not
        ''' ExtensionData.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so this is cheap for wrappers that
        ''' are only read once.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RentalDocumentEmailSe"& _ 
        "ndDetailResult", [Namespace]:="http://schemas.datacontract.org/2004/07/Calritro"& _ 
        ".Business.Models.External"),  _
     System.SerializableAttribute()>  _
    Partial Public Class RentalDocumentEmailSendDetailResult
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' RentalDocumentEmailSendDetailResult declares no data members, so whatever the service
        ''' sends inside each item lands in this slot. In this class that content is held only as
        ''' opaque ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The setter has no equality check and raises no event. Replacing this object discards
        ''' whatever undeclared members it held.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this class raises the event, because it has no data properties. It exists to
        ''' satisfy INotifyPropertyChanged like the other contract types.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Kept for symmetry with the other classes. Code that adds data properties to this partial
        ''' class can call it with those properties' names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
