' Defines the typed SOAP messages a WCF client exchanges with one service. Each class is either a
' request, whose public fields become the ordered body elements of a wrapped call, or a response
' that carries back a single result. Every response's wrapper name is a request wrapper name with
' Response appended, while the class names follow their own pattern, such as a trailing 1. A
' caller builds a request with its full constructor or fills an empty instance field by field, WCF
' serializes it into the service namespace, and the reply lands in the matching response field.
' Results arrive as DataSet, Object or base64-encoded Byte arrays, and decoding them is left to
' the caller. With Option Strict On, narrowing conversions and late binding must be written
' explicitly, which matters most for the Object result.
Option Strict On
Option Explicit On


Namespace ws
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Volume Bonus Dealer Details list with criteriaResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class VolumeBonusDealerDetailslistwithcriteria1
        
        ''' <summary>
        ''' Sole body member of this response. The XmlElement attribute sets the element name used
        ''' when the message goes through XmlSerializer; without it the element name would be the
        ''' field name. A DataSet is serialized with its own schema inline, so its tables and
        ''' columns are whatever the service sends and are not declared anywhere in this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("Volume Bonus Dealer Details list with criteriaResult")>  _
        Public VolumeBonusDealerDetailslistwithcriteriaResult As System.Data.DataSet
        
        ''' <summary>
        ''' This empty constructor lets the framework or a caller create an instance first and
        ''' assign its fields afterward. The result field stays Nothing until it is set. Because the
        ''' class is marked DebuggerStepThrough, the debugger steps over constructors like this one
        ''' instead of stopping inside them.
        ''' </summary>
        Public Sub New()
            ' This explicitly calls the Object constructor, which Visual Basic would otherwise
            ' insert on its own. Every constructor in the file starts this way.
            MyBase.New
        End Sub
        
        Public Sub New(ByVal VolumeBonusDealerDetailslistwithcriteriaResult As System.Data.DataSet)
            MyBase.New
            ' Me. is required here because the parameter has the same name as the field and hides
            ' it inside the constructor. Without Me., the line would assign the parameter to
            ' itself and leave the field Nothing. The same pattern recurs in every constructor
            ' below.
            Me.VolumeBonusDealerDetailslistwithcriteriaResult = VolumeBonusDealerDetailslistwithcriteriaResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Volume Bonus calculate with criteria", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class VolumeBonuscalculatewithcriteria
        
        ''' <summary>
        ''' Order fixes the sequence of body elements inside the wrapper: ds at 0, then Year, month,
        ''' strDealerCode and NetworkIDs at 1 to 4. Changing an Order value changes the message the
        ''' service receives, even though the Visual Basic code still compiles.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ds As System.Data.DataSet
        
        ''' <summary>
        ''' Integer is a value type, so Year always goes out with a value. An instance built with
        ''' the empty constructor sends 0 for Year and month rather than leaving the elements out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public Year As Integer
        
        ''' <summary>
        ''' The element name comes from the field name, so month is sent in lowercase while Year is
        ''' capitalized. Visual Basic ignores case but XML does not, so renaming or recasing either
        ''' field changes the name the service sees.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public month As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' NetworkIDs carries several IDs in one string. The service defines the layout of that
        ''' string, and nothing in this class checks or splits it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public NetworkIDs As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments are positional and follow the Order values. Year and month are both Integer,
        ''' so passing them in swapped order compiles cleanly and sends the wrong values; named
        ''' arguments such as Year:= and month:= guard against that.
        ''' </summary>
        Public Sub New(ByVal ds As System.Data.DataSet, ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal NetworkIDs As String)
            MyBase.New
            Me.ds = ds
            Me.Year = Year
            Me.month = month
            Me.strDealerCode = strDealerCode
            Me.NetworkIDs = NetworkIDs
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Volume Bonus calculate with criteriaResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class VolumeBonuscalculatewithcriteria1
        
        ''' <summary>
        ''' The result is typed as Object, so its runtime type depends on what deserialization
        ''' produces. Under Option Strict On, callers need an explicit DirectCast or TryCast, and a
        ''' type check first keeps an unexpected runtime type from throwing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("Volume Bonus calculate with criteriaResult")>  _
        Public VolumeBonuscalculatewithcriteriaResult As Object
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor takes whatever object it is given and applies no type or Nothing check.
        ''' </summary>
        Public Sub New(ByVal VolumeBonuscalculatewithcriteriaResult As Object)
            MyBase.New
            Me.VolumeBonuscalculatewithcriteriaResult = VolumeBonuscalculatewithcriteriaResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ManagerLookUpList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class ManagerLookUpListRequest
        
        ''' <summary>
        ''' This one-field request carries only strDealerCode. The class name ends in Request, but
        ''' the wrapper element actually sent is ManagerLookUpList, because only the wrapper name
        ''' reaches the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal strDealerCode As String)
            MyBase.New
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ManagerLookUpListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class ManagerLookUpListResponse
        
        ''' <summary>
        ''' The base64Binary data type makes XmlSerializer carry the bytes as base64 text. Every 3
        ''' bytes become 4 characters, so a 300-byte result travels as 400 characters and becomes a
        ''' 300-byte array again on arrival. Interpreting the content of the array is the caller's
        ''' job.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public ManagerLookUpListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigning an array copies the reference, not the elements. Later changes the caller
        ''' makes to the same array therefore show through this field.
        ''' </summary>
        Public Sub New(ByVal ManagerLookUpListResult() As Byte)
            MyBase.New
            Me.ManagerLookUpListResult = ManagerLookUpListResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LatestDealList01", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class LatestDealList01
        
        ''' <summary>
        ''' This request has twelve body members at Order 0 to 11, with strDealerCode first and
        ''' FreeDeals last. LatestDealList_1 sends the same twelve plus conDefID at 12, and
        ''' LatestDealList02 puts DealsSearchText where FreeDeals sits here, so none of these
        ''' request classes can stand in for another.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' DealID, NetworkID, ChannelID and DealChannelID are all Integer and are 0 when left
        ''' unset. Each is always sent, so the service receives 0 rather than a missing element;
        ''' what 0 means is decided there.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DealID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public NetworkID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public DealChannelID As Integer
        
        ''' <summary>
        ''' ChannelIDList carries several channel IDs in one string, alongside the single ChannelID.
        ''' The string's layout is defined by the service and is not checked here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public ChannelIDList As String
        
        ''' <summary>
        ''' Every Boolean field in this class defaults to False when the empty constructor is used,
        ''' so each flag is sent as False unless it is set explicitly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public Active As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public UseDealerPriceToCost As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public fromSetUp As Boolean
        
        ''' <summary>
        ''' iSupplierID sits between the Boolean flags at Order 9, so its position in the
        ''' constructor is easy to miss when counting arguments.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public iSupplierID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public AllownonStaffCommission As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public FreeDeals As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor takes twelve positional arguments in Order sequence. Neighbouring
        ''' arguments often share a type: four Integers from DealID to DealChannelID, then three
        ''' Booleans from Active to fromSetUp. A shifted argument in either run compiles silently,
        ''' so named arguments are the safer way to call it.
        ''' </summary>
        Public Sub New(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal FreeDeals As Boolean)
            MyBase.New
            Me.strDealerCode = strDealerCode
            Me.DealID = DealID
            Me.NetworkID = NetworkID
            Me.ChannelID = ChannelID
            Me.DealChannelID = DealChannelID
            Me.ChannelIDList = ChannelIDList
            Me.Active = Active
            Me.UseDealerPriceToCost = UseDealerPriceToCost
            Me.fromSetUp = fromSetUp
            Me.iSupplierID = iSupplierID
            Me.AllownonStaffCommission = AllownonStaffCommission
            Me.FreeDeals = FreeDeals
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LatestDealList01Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class LatestDealList011
        
        ''' <summary>
        ''' This is the response to LatestDealList01, matched by its wrapper name. Unlike the first
        ''' DataSet result in this file, it has no XmlElement attribute, so its element name is
        ''' simply the field name, LatestDealList01Result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public LatestDealList01Result As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor stores the DataSet reference it is given, so the caller and this object
        ''' share the same tables.
        ''' </summary>
        Public Sub New(ByVal LatestDealList01Result As System.Data.DataSet)
            MyBase.New
            Me.LatestDealList01Result = LatestDealList01Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LatestDealList02", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class LatestDealList02
        
        ''' <summary>
        ''' This request has the same first eleven members as LatestDealList01. At Order 11 it
        ''' carries the String DealsSearchText instead of the Boolean FreeDeals, so the element
        ''' sequences of the two messages differ only at that last position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DealID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public NetworkID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public DealChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public ChannelIDList As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public Active As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public UseDealerPriceToCost As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public fromSetUp As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public iSupplierID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public AllownonStaffCommission As Boolean
        
        ''' <summary>
        ''' DealsSearchText is a reference type, so the empty constructor leaves it Nothing. The
        ''' Integer and Boolean fields, by contrast, always hold a value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public DealsSearchText As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The last argument here is a String, where LatestDealList01 takes a Boolean. Under Option
        ''' Strict On, a call written for one class will not compile against the other, so a flag
        ''' cannot be passed as text by accident.
        ''' </summary>
        Public Sub New(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal DealsSearchText As String)
            MyBase.New
            Me.strDealerCode = strDealerCode
            Me.DealID = DealID
            Me.NetworkID = NetworkID
            Me.ChannelID = ChannelID
            Me.DealChannelID = DealChannelID
            Me.ChannelIDList = ChannelIDList
            Me.Active = Active
            Me.UseDealerPriceToCost = UseDealerPriceToCost
            Me.fromSetUp = fromSetUp
            Me.iSupplierID = iSupplierID
            Me.AllownonStaffCommission = AllownonStaffCommission
            Me.DealsSearchText = DealsSearchText
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LatestDealList02Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class LatestDealList021
        
        ''' <summary>
        ''' This is the response to LatestDealList02, whose only content is the DataSet. Like the
        ''' other DataSet results, it has no XmlElement name override.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public LatestDealList02Result As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LatestDealList02Result As System.Data.DataSet)
            MyBase.New
            Me.LatestDealList02Result = LatestDealList02Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LatestDealList_1", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class LatestDealList_1
        
        ''' <summary>
        ''' This request extends the LatestDealList01 layout. It keeps the same twelve members at
        ''' Order 0 to 11 and appends conDefID at 12, so the first twelve elements of both messages
        ''' line up one for one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DealID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public NetworkID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public DealChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public ChannelIDList As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public Active As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public UseDealerPriceToCost As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public fromSetUp As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public iSupplierID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public AllownonStaffCommission As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public FreeDeals As Boolean
        
        ''' <summary>
        ''' conDefID is the last member, so adding it did not shift the Order of any earlier member.
        ''' A new field appended after it would likewise leave existing positions intact.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public conDefID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor takes thirteen positional arguments. Only conDefID is new compared with
        ''' LatestDealList01, and it comes last, after the Boolean FreeDeals.
        ''' </summary>
        Public Sub New(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal FreeDeals As Boolean, ByVal conDefID As Integer)
            MyBase.New
            Me.strDealerCode = strDealerCode
            Me.DealID = DealID
            Me.NetworkID = NetworkID
            Me.ChannelID = ChannelID
            Me.DealChannelID = DealChannelID
            Me.ChannelIDList = ChannelIDList
            Me.Active = Active
            Me.UseDealerPriceToCost = UseDealerPriceToCost
            Me.fromSetUp = fromSetUp
            Me.iSupplierID = iSupplierID
            Me.AllownonStaffCommission = AllownonStaffCommission
            Me.FreeDeals = FreeDeals
            Me.conDefID = conDefID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LatestDealList_1Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class LatestDealList_11
        
        ''' <summary>
        ''' This is the response to LatestDealList_1 and holds its DataSet result under the field's
        ''' own name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public LatestDealList_1Result As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LatestDealList_1Result As System.Data.DataSet)
            MyBase.New
            Me.LatestDealList_1Result = LatestDealList_1Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LatestDealList_2", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class LatestDealList_2
        
        ''' <summary>
        ''' This request combines both variations: DealsSearchText at Order 11 as in
        ''' LatestDealList02, and conDefID at Order 12 as in LatestDealList_1. The first eleven
        ''' members match all the other LatestDealList requests.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DealID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public NetworkID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public DealChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public ChannelIDList As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public Active As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public UseDealerPriceToCost As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public fromSetUp As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public iSupplierID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public AllownonStaffCommission As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public DealsSearchText As String
        
        ''' <summary>
        ''' conDefID is an Integer and is sent as 0 when left unset, while the String just before it
        ''' stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public conDefID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor takes thirteen positional arguments; the last two are a String and then
        ''' an Integer. That mirrors the Order 11 and 12 members and differs from LatestDealList_1,
        ''' which ends with a Boolean and then an Integer.
        ''' </summary>
        Public Sub New(ByVal strDealerCode As String, ByVal DealID As Integer, ByVal NetworkID As Integer, ByVal ChannelID As Integer, ByVal DealChannelID As Integer, ByVal ChannelIDList As String, ByVal Active As Boolean, ByVal UseDealerPriceToCost As Boolean, ByVal fromSetUp As Boolean, ByVal iSupplierID As Integer, ByVal AllownonStaffCommission As Boolean, ByVal DealsSearchText As String, ByVal conDefID As Integer)
            MyBase.New
            Me.strDealerCode = strDealerCode
            Me.DealID = DealID
            Me.NetworkID = NetworkID
            Me.ChannelID = ChannelID
            Me.DealChannelID = DealChannelID
            Me.ChannelIDList = ChannelIDList
            Me.Active = Active
            Me.UseDealerPriceToCost = UseDealerPriceToCost
            Me.fromSetUp = fromSetUp
            Me.iSupplierID = iSupplierID
            Me.AllownonStaffCommission = AllownonStaffCommission
            Me.DealsSearchText = DealsSearchText
            Me.conDefID = conDefID
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LatestDealList_2Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class LatestDealList_21
        
        ''' <summary>
        ''' This is the response to LatestDealList_2 and holds its DataSet result under the field's
        ''' own name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public LatestDealList_2Result As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LatestDealList_2Result As System.Data.DataSet)
            MyBase.New
            Me.LatestDealList_2Result = LatestDealList_2Result
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SelfbillSearch", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SelfbillSearchRequest
        
        ''' <summary>
        ''' The wrapper sent is SelfbillSearch even though the class name ends in Request. This
        ''' request has seven body members at Order 0 to 6, starting with strDealerCode.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Date is a value type, so an unset DateFrom or DateTo holds Date.MinValue and is sent as
        ''' that value rather than left out. Nothing here checks that DateFrom comes before DateTo.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DateTo As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iDealerCategoryID As Integer
        
        ''' <summary>
        ''' strDealerIDs carries several dealer IDs in one string, next to the single
        ''' iDealerCategoryID. The service defines the string's format.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strDealerIDs As String
        
        ''' <summary>
        ''' The field's exact spelling is the element name that goes on the wire, so renaming the
        ''' field changes the contract the service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public strSelfBillReferance As String
        
        ''' <summary>
        ''' bShowAll defaults to False from the empty constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public bShowAll As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' DateFrom and DateTo are adjacent Date arguments, so swapping them compiles and sends a
        ''' reversed range. strDealerIDs and strSelfBillReferance are adjacent Strings with the same
        ''' risk.
        ''' </summary>
        Public Sub New(ByVal strDealerCode As String, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal iDealerCategoryID As Integer, ByVal strDealerIDs As String, ByVal strSelfBillReferance As String, ByVal bShowAll As Boolean)
            MyBase.New
            Me.strDealerCode = strDealerCode
            Me.DateFrom = DateFrom
            Me.DateTo = DateTo
            Me.iDealerCategoryID = iDealerCategoryID
            Me.strDealerIDs = strDealerIDs
            Me.strSelfBillReferance = strSelfBillReferance
            Me.bShowAll = bShowAll
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SelfbillSearchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SelfbillSearchResponse
        
        ''' <summary>
        ''' The base64Binary data type carries this result as base64 text, four characters for every
        ''' three bytes. For example, 30 bytes travel as 40 characters and arrive back as a 30-byte
        ''' array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SelfbillSearchResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigning the array copies its reference, so this object and the caller share the same
        ''' bytes.
        ''' </summary>
        Public Sub New(ByVal SelfbillSearchResult() As Byte)
            MyBase.New
            Me.SelfbillSearchResult = SelfbillSearchResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchSelfInvoicesForPeriodWithDealerIds", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SearchSelfInvoicesForPeriodWithDealerIds
        
        ''' <summary>
        ''' This request has seven body members: a dealer code, a cut-off date, three Boolean flags,
        ''' a dealer category and a string of dealer IDs. It shares its first element,
        ''' strDealerCode, with every other request in this file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' CutOffDate is always sent, because a Date field cannot be empty; it holds Date.MinValue
        ''' unless set. The value travels even when IgnoreDate is True, and how the service treats
        ''' it then is decided there.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public CutOffDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public IgnoreDate As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public DealerCategoryID As Integer
        
        ''' <summary>
        ''' DealerIDs carries several IDs in one string, in a format the service defines.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public DealerIDs As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public CalledFromSelfBill As Boolean
        
        ''' <summary>
        ''' CalledFromSelfBill and WithoutSourceTables are adjacent Booleans, and both default to
        ''' False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public WithoutSourceTables As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor takes seven positional arguments. IgnoreDate stands apart from the other
        ''' Booleans, but CalledFromSelfBill and WithoutSourceTables are the last two, so swapping
        ''' them compiles and silently sends the flags reversed.
        ''' </summary>
        Public Sub New(ByVal strDealerCode As String, ByVal CutOffDate As Date, ByVal IgnoreDate As Boolean, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal CalledFromSelfBill As Boolean, ByVal WithoutSourceTables As Boolean)
            MyBase.New
            Me.strDealerCode = strDealerCode
            Me.CutOffDate = CutOffDate
            Me.IgnoreDate = IgnoreDate
            Me.DealerCategoryID = DealerCategoryID
            Me.DealerIDs = DealerIDs
            Me.CalledFromSelfBill = CalledFromSelfBill
            Me.WithoutSourceTables = WithoutSourceTables
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SearchSelfInvoicesForPeriodWithDealerIdsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Partial Public Class SearchSelfInvoicesForPeriodWithDealerIds1
        
        ''' <summary>
        ''' This is the response to SearchSelfInvoicesForPeriodWithDealerIds. Like
        ''' SelfbillSearchResponse, it carries its result as base64 text that arrives as a Byte
        ''' array, which the caller has to decode.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SearchSelfInvoicesForPeriodWithDealerIdsResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The constructor stores the reference to the given array without copying it.
        ''' </summary>
        Public Sub New(ByVal SearchSelfInvoicesForPeriodWithDealerIdsResult() As Byte)
            MyBase.New
            Me.SearchSelfInvoicesForPeriodWithDealerIdsResult = SearchSelfInvoicesForPeriodWithDealerIdsResult
        End Sub
    End Class
End Namespace
