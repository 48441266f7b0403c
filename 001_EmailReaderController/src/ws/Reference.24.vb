' Defines the wrapped SOAP message contracts that a WCF client uses to call a set of customer,
' contact and dealer operations. Each operation has a request class and a response class. A
' request's public fields become child elements inside a wrapper element named after the
' operation. A response's single field carries the result, either a byte array sent as base64 or a
' DataSet. Some requests also place an authentication object in the SOAP header rather than in the
' body. WCF serializes a filled request instance and deserializes the reply into the matching
' response class, and no class holds shared state or calls another.
Namespace ws

    ''' <summary>
    ''' Request for the CustomerAddressByteList operation. IsWrapped makes WCF emit a
    ''' CustomerAddressByteList element in the wrapper namespace, with iID and strDealerCode inside
    ''' it as child elements, so changing WrapperName or WrapperNamespace changes the wire format
    ''' the operation's contract must match. EditorBrowsable Advanced hides the type from default
    ''' IntelliSense lists, and DebuggerStepThrough makes the debugger step over its constructors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerAddressByteListRequest

        ''' <summary>
        ''' Order 0 makes this the first child of the wrapper. Swapping Order values with
        ''' strDealerCode reorders the XML elements, and that sequence is part of the contract. An
        ''' Integer is a value type, so an unset iID is sent as 0 rather than left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iID As Integer

        ''' <summary>
        ''' Nothing here validates or trims the string; whatever the caller assigns, including
        ''' Nothing or an empty string, is handed to the serializer as is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String

        ''' <summary>
        ''' The serializer needs a parameterless constructor to create an instance. Until fields are
        ''' assigned, iID is 0 and strDealerCode is Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Copies each argument into the field of the same name. Me. is required because each
        ''' parameter shadows its field.
        ''' </summary>
        Public Sub New(ByVal iID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iID = iID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply for CustomerAddressByteList. The answer arrives inside a
    ''' CustomerAddressByteListResponse element, and its single child is copied into
    ''' CustomerAddressByteListResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerAddressByteListResponse

        ''' <summary>
        ''' XmlElement with DataType base64Binary makes the byte array travel as base64 text; for
        ''' example, bytes 1, 2, 3 become AQID. The bytes reach the caller unchanged, and no format
        ''' is imposed on them here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public CustomerAddressByteListResult() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the array reference itself, so this instance and the caller share one array.
        ''' Changing its elements afterwards changes what this response holds.
        ''' </summary>
        Public Sub New(ByVal CustomerAddressByteListResult() As Byte)
            MyBase.New
            Me.CustomerAddressByteListResult = CustomerAddressByteListResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for CustomerAddressByteListForSale. Like CustomerAddressByteListRequest it has no
    ''' header. Its four body members are written in Order 0 to 3: iID, iChannelID, iSaleOrderID,
    ''' strDealerCode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressByteListForSale", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerAddressByteListForSaleRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iChannelID As Integer

        ''' <summary>
        ''' All three Integer fields are value types, so each is always written. A caller that
        ''' leaves one unset sends 0, not an absent element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public iSaleOrderID As Integer

        ''' <summary>
        ''' Order 3 makes strDealerCode the last child here, whereas it sits at Order 1 in the
        ''' two-field requests. Order values are numbered separately within each contract.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The argument order mirrors the body Order values, so positional calls line up with the
        ''' wire order. The compiler cannot catch iID, iChannelID and iSaleOrderID being swapped,
        ''' because all three are Integer.
        ''' </summary>
        Public Sub New(ByVal iID As Integer, ByVal iChannelID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iID = iID
            Me.iChannelID = iChannelID
            Me.iSaleOrderID = iSaleOrderID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply for the ForSale variant. It has the same shape as CustomerAddressByteListResponse, but
    ''' its wrapper and result element names differ, so the two classes are not interchangeable on
    ''' the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressByteListForSaleResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerAddressByteListForSaleResponse

        ''' <summary>
        ''' The same base64 handling applies as for CustomerAddressByteListResult. If the reply has
        ''' no result element, the field stays Nothing, and callers should check for that before
        ''' reading its length.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public CustomerAddressByteListForSaleResult() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal CustomerAddressByteListForSaleResult() As Byte)
            MyBase.New
            Me.CustomerAddressByteListForSaleResult = CustomerAddressByteListForSaleResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for CustomerContactListCompressed. It has the same body shape as
    ''' CustomerAddressByteListRequest, iID at Order 0 and strDealerCode at Order 1, with no header;
    ''' only the wrapper name differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerContactListCompressed", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerContactListCompressedRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal iID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iID = iID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply for CustomerContactListCompressed, holding one base64-encoded byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerContactListCompressedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerContactListCompressedResponse

        ''' <summary>
        ''' This class does not decode, decompress or inspect the bytes. Any interpretation of their
        ''' content is left to the code that receives the response.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public CustomerContactListCompressedResult() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal CustomerContactListCompressedResult() As Byte)
            MyBase.New
            Me.CustomerContactListCompressedResult = CustomerContactListCompressedResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for CustomerSearchSale. Unlike the requests above, it carries an authentication
    ''' object as a SOAP header, so that object travels outside the wrapper element. sLastName,
    ''' sPostCode and strDealerCode go inside the wrapper in Order 0 to 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSale", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerSearchSaleRequest

        ''' <summary>
        ''' MessageHeader places this object in the envelope header instead of the body. Nothing in
        ''' this class requires it to be set before the request is sent.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication

        ''' <summary>
        ''' For example, with sLastName "Smith", sPostCode "AB1" and strDealerCode "D1", the body is
        ''' a CustomerSearchSale element containing sLastName, sPostCode and strDealerCode elements
        ''' in that sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public sLastName As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sPostCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The header object comes first in the parameter list even though it has no Order value,
        ''' since it is not part of the body sequence.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal sLastName As String, ByVal sPostCode As String, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.sLastName = sLastName
            Me.sPostCode = sPostCode
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply for CustomerSearchSale, holding a single DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSaleResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerSearchSaleResponse

        ''' <summary>
        ''' The serializer rebuilds the DataSet's tables and rows from the reply, so callers get an
        ''' in-memory DataSet with no further parsing. Its tables and columns are decided by the
        ''' other side, not here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerSearchSaleResult As System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal CustomerSearchSaleResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerSearchSaleResult = CustomerSearchSaleResult
        End Sub
    End Class

    ''' <summary>
    ''' The class name has no Request suffix; the matching reply class is
    ''' DealerListForSaleWithCreditTerms1, so the numeric suffix marks the reply type. This request
    ''' carries no authentication header, only CustomerID, bCheckCreditTerms and DealerCode in Order
    ''' 0 to 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerListForSaleWithCreditTerms", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerListForSaleWithCreditTerms

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer

        ''' <summary>
        ''' A Boolean is a value type, so False is sent whenever the caller leaves it unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bCheckCreditTerms As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String)
            MyBase.New
            Me.CustomerID = CustomerID
            Me.bCheckCreditTerms = bCheckCreditTerms
            Me.DealerCode = DealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply for DealerListForSaleWithCreditTerms. Its WrapperName ends in Response even though the
    ''' class name ends in 1, and only the wrapper name appears on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerListForSaleWithCreditTermsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerListForSaleWithCreditTerms1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DealerListForSaleWithCreditTermsResult As System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Keeps a reference to the given DataSet, not a copy. Changes the caller makes to its
        ''' tables afterwards are visible through this field.
        ''' </summary>
        Public Sub New(ByVal DealerListForSaleWithCreditTermsResult As System.Data.DataSet)
            MyBase.New
            Me.DealerListForSaleWithCreditTermsResult = DealerListForSaleWithCreditTermsResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for CustomerSearchForDisplay, with 22 body members at Order 0 to 21 plus the
    ''' authentication header. Every field is sent on each call whether or not the caller set it.
    ''' Unset value-type fields still carry their defaults, and unset strings are Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchForDisplay", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerSearchForDisplayRequest

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public FirstName As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public LastName As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public Name As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public OrganisationName As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public CustomerCode As String

        ''' <summary>
        ''' Date is a value type, so an unset Birthday is sent as the default Date (midnight, 1
        ''' January of year 1) rather than omitted. The field cannot express "no date".
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public Birthday As Date

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public Reference As String

        ''' <summary>
        ''' Active, bDeleted and bShowAll all default to False, so callers that want True must set
        ''' each one explicitly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public Active As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public PostCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public Street As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public City As String

        ''' <summary>
        ''' CountryID, CustomerTypeID, LoggingEmpID, AccountManagerID and SourceID all default to 0
        ''' when the caller does not set them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public CountryID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public Mobile As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public Phone As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public CustomerTypeID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
        Public LoggingEmpID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
        Public DealerCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
        Public NetworkReference As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
        Public bDeleted As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
        Public AccountManagerID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
        Public SourceID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=21)>  _
        Public bShowAll As Boolean

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Takes 23 values positionally: the header, then the body members in Order sequence. Many
        ''' adjacent parameters share the String or Integer type, so a misplaced argument still
        ''' compiles and lands in the wrong element. Named arguments make the mapping explicit.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As Date, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.FirstName = FirstName
            Me.LastName = LastName
            Me.Name = Name
            Me.OrganisationName = OrganisationName
            Me.CustomerCode = CustomerCode
            Me.Birthday = Birthday
            Me.Reference = Reference
            Me.Active = Active
            Me.PostCode = PostCode
            Me.Street = Street
            Me.City = City
            Me.CountryID = CountryID
            Me.Mobile = Mobile
            Me.Phone = Phone
            Me.CustomerTypeID = CustomerTypeID
            Me.LoggingEmpID = LoggingEmpID
            Me.DealerCode = DealerCode
            Me.NetworkReference = NetworkReference
            Me.bDeleted = bDeleted
            Me.AccountManagerID = AccountManagerID
            Me.SourceID = SourceID
            Me.bShowAll = bShowAll
        End Sub
    End Class

    ''' <summary>
    ''' Reply for CustomerSearchForDisplay, holding the result DataSet inside a
    ''' CustomerSearchForDisplayResponse wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchForDisplayResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerSearchForDisplayResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerSearchForDisplayResult As System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal CustomerSearchForDisplayResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerSearchForDisplayResult = CustomerSearchForDisplayResult
        End Sub
    End Class

    ''' <summary>
    ''' Extends the CustomerSearchForDisplay field set with OpprPhoneNumber at Order 22. The 22
    ''' earlier members keep the same names, types and Order values, so a caller fills it the same
    ''' way and adds the phone number. Like DealerListForSaleWithCreditTerms, it has no Request
    ''' suffix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchForDisplayWithOpprtunityPhoneNo", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerSearchForDisplayWithOpprtunityPhoneNo

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public FirstName As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public LastName As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public Name As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public OrganisationName As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public CustomerCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public Birthday As Date

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public Reference As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public Active As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public PostCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public Street As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public City As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public CountryID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public Mobile As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public Phone As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public CustomerTypeID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
        Public LoggingEmpID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
        Public DealerCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=17)>  _
        Public NetworkReference As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=18)>  _
        Public bDeleted As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=19)>  _
        Public AccountManagerID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=20)>  _
        Public SourceID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=21)>  _
        Public bShowAll As Boolean

        ''' <summary>
        ''' The last child of the wrapper. It is left Nothing if unset, like the other strings.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=22)>  _
        Public OpprPhoneNumber As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Uses the same parameter sequence as CustomerSearchForDisplayRequest's constructor, with
        ''' OpprPhoneNumber appended at the end to match its Order 22.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As Date, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean, ByVal OpprPhoneNumber As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.FirstName = FirstName
            Me.LastName = LastName
            Me.Name = Name
            Me.OrganisationName = OrganisationName
            Me.CustomerCode = CustomerCode
            Me.Birthday = Birthday
            Me.Reference = Reference
            Me.Active = Active
            Me.PostCode = PostCode
            Me.Street = Street
            Me.City = City
            Me.CountryID = CountryID
            Me.Mobile = Mobile
            Me.Phone = Phone
            Me.CustomerTypeID = CustomerTypeID
            Me.LoggingEmpID = LoggingEmpID
            Me.DealerCode = DealerCode
            Me.NetworkReference = NetworkReference
            Me.bDeleted = bDeleted
            Me.AccountManagerID = AccountManagerID
            Me.SourceID = SourceID
            Me.bShowAll = bShowAll
            Me.OpprPhoneNumber = OpprPhoneNumber
        End Sub
    End Class

    ''' <summary>
    ''' Reply for CustomerSearchForDisplayWithOpprtunityPhoneNo. The trailing 1 separates it from
    ''' the request class of the same base name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchForDisplayWithOpprtunityPhoneNoResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerSearchForDisplayWithOpprtunityPhoneNo1

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerSearchForDisplayWithOpprtunityPhoneNoResult As System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal CustomerSearchForDisplayWithOpprtunityPhoneNoResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerSearchForDisplayWithOpprtunityPhoneNoResult = CustomerSearchForDisplayWithOpprtunityPhoneNoResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for CustomerListForSale: the authentication header, plus CustomerID at Order 0 and
    ''' DealerCode at Order 1 in the body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForSale", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListForSaleRequest

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal CustomerID As Integer, ByVal DealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.CustomerID = CustomerID
            Me.DealerCode = DealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply for CustomerListForSale, holding one DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForSaleResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListForSaleResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerListForSaleResult As System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal CustomerListForSaleResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerListForSaleResult = CustomerListForSaleResult
        End Sub
    End Class

    ''' <summary>
    ''' Adds bCheckCreditTerms at Order 1, between CustomerID and DealerCode, which moves DealerCode
    ''' to Order 2. DealerListForSaleWithCreditTerms has the same three body members, but this
    ''' request also sends the authentication header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForSaleWithCheckCreditTerms", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListForSaleWithCheckCreditTerms

        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer

        ''' <summary>
        ''' Defaults to False when unset, so it is always sent with a value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bCheckCreditTerms As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The header comes first, then CustomerID, bCheckCreditTerms and DealerCode in body Order.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.CustomerID = CustomerID
            Me.bCheckCreditTerms = bCheckCreditTerms
            Me.DealerCode = DealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply for CustomerListForSaleWithCheckCreditTerms. Its WrapperName ends in Response while
    ''' the class name ends in 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForSaleWithCheckCreditTermsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListForSaleWithCheckCreditTerms1

        ''' <summary>
        ''' If the reply has no result element, the field stays Nothing, so callers should check it
        ''' before reading its tables.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerListForSaleWithCheckCreditTermsResult As System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal CustomerListForSaleWithCheckCreditTermsResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerListForSaleWithCheckCreditTermsResult = CustomerListForSaleWithCheckCreditTermsResult
        End Sub
    End Class

End Namespace
