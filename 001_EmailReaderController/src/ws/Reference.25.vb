' Defines the wrapped SOAP request and response messages that a client exchanges with the wsMain
' service for customer searches and lists, customer types, site channels and locations, despatch
' status updates and product data. Each type is a message contract: the serializer writes its body
' members, in ascending Order, inside one wrapper element named by WrapperName. The wire names
' come only from WrapperName, not from the class names, which follow no single pattern. Every
' customer search and list request except CustomerTypeListOverRide also sends an authentication
' object as a SOAP header, outside that wrapper. Each response's wrapper name is its request's
' wrapper name with Response appended, and each response carries at most one result element.
' Constructors take the header first, where there is one, and then the body values in the same
' sequence as their Order numbers.
Option Strict On
Option Explicit On


Namespace ws
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSaleAdvance", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class CustomerSearchSaleAdvance
        
        ''' <summary>
        ''' Sent as a SOAP header in the wsMain namespace rather than inside the
        ''' CustomerSearchSaleAdvance wrapper, so it takes no part in the Order sequence of the body
        ''' members below.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' Orders 0 to 12 fix the sequence of the thirteen body elements inside the wrapper.
        ''' Renumbering a member, or inserting one between existing numbers, changes the message
        ''' layout for every later element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public Name As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public Postcode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public Mobile As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public CustomerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public Company As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public Phone As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public Street As String
        
        ''' <summary>
        ''' Date is a value type, so this element cannot be left out. A caller that never assigns it
        ''' still sends the default value, midnight on 1 January 0001.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public Birthday As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public City As String
        
        ''' <summary>
        ''' Integer defaults to 0, so an unassigned CountryID is sent as 0 rather than being
        ''' omitted.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public CountryID As Integer
        
        ''' <summary>
        ''' An unassigned Active is sent as false, because Boolean defaults to False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public Active As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public CustomerTypeID As Integer
        
        ''' <summary>
        ''' The dealer code is the last body element here, as it is in every request in this
        ''' namespace except AllSiteChannelList.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Leaves the string fields Nothing, the integers 0, Active False and Birthday at the Date
        ''' default. Because the fields are public, a caller can fill them in one at a time after
        ''' construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the header and then Order 0 to 12. Many neighbouring parameters are
        ''' String, so swapping two of them still compiles under Option Strict. For example, passing
        ''' the postcode before the name sends the postcode in the Name element.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal Name As String, ByVal Postcode As String, ByVal Mobile As String, ByVal CustomerCode As String, ByVal Company As String, ByVal Phone As String, ByVal Street As String, ByVal Birthday As Date, ByVal City As String, ByVal CountryID As Integer, ByVal Active As Boolean, ByVal CustomerTypeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            ' VB names are not case-sensitive, so each parameter hides the field of the same name.
            ' The Me. prefix is what makes each line write to the field. Without it, a line such
            ' as Name = Name would only assign the parameter to itself.
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.Name = Name
            Me.Postcode = Postcode
            Me.Mobile = Mobile
            Me.CustomerCode = CustomerCode
            Me.Company = Company
            Me.Phone = Phone
            Me.Street = Street
            Me.Birthday = Birthday
            Me.City = City
            Me.CountryID = CountryID
            Me.Active = Active
            Me.CustomerTypeID = CustomerTypeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSaleAdvanceResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class CustomerSearchSaleAdvance1
        
        ''' <summary>
        ''' The single body element of the CustomerSearchSaleAdvanceResponse wrapper. The trailing 1
        ''' in the class name does not reach the wire, because the element names come from
        ''' WrapperName and the field name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerSearchSaleAdvanceResult As System.Data.DataSet
        
        ''' <summary>
        ''' Leaves the result Nothing until it is assigned or filled from a received message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given DataSet reference as the message's only body element.
        ''' </summary>
        Public Sub New(ByVal CustomerSearchSaleAdvanceResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerSearchSaleAdvanceResult = CustomerSearchSaleAdvanceResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSaleForID", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class CustomerSearchSaleForIDRequest
        
        ''' <summary>
        ''' Authentication travels as a SOAP header here too, outside the CustomerSearchSaleForID
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' Unassigned, this Integer is sent as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments run header, then CustomerID (Order 0), then strDealerCode (Order 1).
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal CustomerID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.CustomerID = CustomerID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSaleForIDResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class CustomerSearchSaleForIDResponse
        
        ''' <summary>
        ''' Only body element of the CustomerSearchSaleForIDResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerSearchSaleForIDResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerSearchSaleForIDResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerSearchSaleForIDResult = CustomerSearchSaleForIDResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSaleForIDWithCreditTerms", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class CustomerSearchSaleForIDWithCreditTerms
        
        ''' <summary>
        ''' Header field, as in the other authenticated customer requests.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer
        
        ''' <summary>
        ''' Sits at Order 1, between CustomerID and strDealerCode. This is the only body element
        ''' that CustomerSearchSaleForIDRequest does not also have. It is sent as false when
        ''' unassigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bCheckCreditTerms As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Conversions between Boolean and Integer are narrowing, so under Option Strict, swapping
        ''' CustomerID and bCheckCreditTerms fails to compile rather than sending the wrong values.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.CustomerID = CustomerID
            Me.bCheckCreditTerms = bCheckCreditTerms
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSaleForIDWithCreditTermsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class CustomerSearchSaleForIDWithCreditTerms1
        
        ''' <summary>
        ''' Only body element of the CustomerSearchSaleForIDWithCreditTermsResponse wrapper; the
        ''' class name's trailing 1 is not sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerSearchSaleForIDWithCreditTermsResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerSearchSaleForIDWithCreditTermsResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerSearchSaleForIDWithCreditTermsResult = CustomerSearchSaleForIDWithCreditTermsResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerTypeListOverRide", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class CustomerTypeListOverRide
        
        ''' <summary>
        ''' CustomerTypeListOverRide has no header member, so this request carries no
        ''' cCalritroAuthentication, only the two body elements. The element is named CurtomerID
        ''' exactly as the field is spelled; changing the spelling changes the element name sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CurtomerID As Integer
        
        ''' <summary>
        ''' The dealer code follows CurtomerID at Order 1 and is the last element of this wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes no authentication argument, since this class has no header field.
        ''' </summary>
        Public Sub New(ByVal CurtomerID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.CurtomerID = CurtomerID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerTypeListOverRideResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class CustomerTypeListOverRide1
        
        ''' <summary>
        ''' Only body element of the CustomerTypeListOverRideResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerTypeListOverRideResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerTypeListOverRideResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerTypeListOverRideResult = CustomerTypeListOverRideResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForEmailing", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class CustomerListForEmailingRequest
        
        ''' <summary>
        ''' Header field, outside the CustomerListForEmailing wrapper.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer
        
        ''' <summary>
        ''' Sits between CustomerID and strDealerCode at Order 1, and is sent as 0 when unassigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public EmailTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' CustomerID and EmailTypeID are adjacent Integer parameters, so the argument order
        ''' matters and a swap still compiles. For example, New(auth, 5, 12, code) sends CustomerID
        ''' 5 and EmailTypeID 12, while New(auth, 12, 5, code) sends the reverse.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal CustomerID As Integer, ByVal EmailTypeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.CustomerID = CustomerID
            Me.EmailTypeID = EmailTypeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForEmailingResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class CustomerListForEmailingResponse
        
        ''' <summary>
        ''' Only body element of the CustomerListForEmailingResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerListForEmailingResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerListForEmailingResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerListForEmailingResult = CustomerListForEmailingResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAll", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class CustomerListAllRequest
        
        ''' <summary>
        ''' Header field for the CustomerListAll request.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' First body element at Order 0; sent as 0 when unassigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments run header, CustomerID, strDealerCode, matching Order 0 and 1.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal CustomerID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.CustomerID = CustomerID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAllResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class CustomerListAllResponse
        
        ''' <summary>
        ''' Only body element of the CustomerListAllResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerListAllResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerListAllResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerListAllResult = CustomerListAllResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAllWithCreditCheck", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class CustomerListAllWithCreditCheck
        
        ''' <summary>
        ''' The header and the three body members match CustomerSearchSaleForIDWithCreditTerms in
        ''' name, type and Order. The two requests differ on the wire only in their wrapper element
        ''' names.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer
        
        ''' <summary>
        ''' Order 1, between CustomerID and strDealerCode; sent as false when unassigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bCheckCreditTerms As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' As with the other credit-terms request, Option Strict rejects an Integer passed where
        ''' the Boolean belongs, so the two values cannot be silently swapped.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.CustomerID = CustomerID
            Me.bCheckCreditTerms = bCheckCreditTerms
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAllWithCreditCheckResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class CustomerListAllWithCreditCheck1
        
        ''' <summary>
        ''' Only body element of the CustomerListAllWithCreditCheckResponse wrapper; the class
        ''' name's trailing 1 is not sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerListAllWithCreditCheckResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerListAllWithCreditCheckResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerListAllWithCreditCheckResult = CustomerListAllWithCreditCheckResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAllWithoutAddresses", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class CustomerListAllWithoutAddressesRequest
        
        ''' <summary>
        ''' The header and body here match CustomerListAllRequest field for field. Only the wrapper
        ''' name CustomerListAllWithoutAddresses tells the two messages apart.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' Order 0; sent as 0 when unassigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments run header, CustomerID, strDealerCode.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal CustomerID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.CustomerID = CustomerID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAllWithoutAddressesResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class CustomerListAllWithoutAddressesResponse
        
        ''' <summary>
        ''' Only body element of the CustomerListAllWithoutAddressesResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerListAllWithoutAddressesResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerListAllWithoutAddressesResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerListAllWithoutAddressesResult = CustomerListAllWithoutAddressesResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AllSiteChannelList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class AllSiteChannelList
        
        ''' <summary>
        ''' AllSiteChannelList has no header member, so this request carries only its four body
        ''' elements and no authentication object.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iSiteID As Integer
        
        ''' <summary>
        ''' Order 1; like every Integer here, sent as 0 when unassigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Placed at Order 3, after strDealerCode, so the dealer code is not the final element in
        ''' this wrapper as it is in the other requests. The constructor likewise takes iAllChannel
        ''' last.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iAllChannel As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Three of the four parameters are Integer, so a mix-up among iSiteID, iChannelID and
        ''' iAllChannel compiles silently. For example, New(2, 7, code, 1) sends iSiteID 2,
        ''' iChannelID 7 and iAllChannel 1.
        ''' </summary>
        Public Sub New(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal strDealerCode As String, ByVal iAllChannel As Integer)
            MyBase.New
            Me.iSiteID = iSiteID
            Me.iChannelID = iChannelID
            Me.strDealerCode = strDealerCode
            Me.iAllChannel = iAllChannel
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AllSiteChannelListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class AllSiteChannelList1
        
        ''' <summary>
        ''' Only body element of the AllSiteChannelListResponse wrapper; the class name's trailing 1
        ''' is not sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public AllSiteChannelListResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AllSiteChannelListResult As System.Data.DataSet)
            MyBase.New
            Me.AllSiteChannelListResult = AllSiteChannelListResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SiteLocationListByOption", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class SiteLocationListByOption
        
        ''' <summary>
        ''' SiteLocationListByOption has no header member, so no authentication object is sent.
        ''' SiteID opens the body at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SiteID As Integer
        
        ''' <summary>
        ''' The four Boolean flags occupy Orders 1 to 4 in this sequence, and each one left
        ''' unassigned is sent as false.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bActiveOnly As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public bDefaultOnly As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public bDefaultReturnOnly As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public bSaleOnly As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The four Boolean parameters sit side by side, so only their position tells them apart.
        ''' For example, New(3, True, False, False, True, code) sends SiteID 3 with bActiveOnly and
        ''' bSaleOnly true, and bDefaultOnly and bDefaultReturnOnly false.
        ''' </summary>
        Public Sub New(ByVal SiteID As Integer, ByVal bActiveOnly As Boolean, ByVal bDefaultOnly As Boolean, ByVal bDefaultReturnOnly As Boolean, ByVal bSaleOnly As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.SiteID = SiteID
            Me.bActiveOnly = bActiveOnly
            Me.bDefaultOnly = bDefaultOnly
            Me.bDefaultReturnOnly = bDefaultReturnOnly
            Me.bSaleOnly = bSaleOnly
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SiteLocationListByOptionResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class SiteLocationListByOption1
        
        ''' <summary>
        ''' Only body element of the SiteLocationListByOptionResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SiteLocationListByOptionResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SiteLocationListByOptionResult As System.Data.DataSet)
            MyBase.New
            Me.SiteLocationListByOptionResult = SiteLocationListByOptionResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchStatusUpdateCustomerReceived", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class DespatchStatusUpdateCustomerReceived
        
        ''' <summary>
        ''' The only request in this namespace whose body carries a DataSet; it goes first, at Order
        ''' 0. No header is declared, so no authentication object accompanies it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dsChanges As System.Data.DataSet
        
        ''' <summary>
        ''' Order 1, between the DataSet and the dealer code; sent as 0 when unassigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iDespatchStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataSet reference as passed, followed by the status ID and the dealer code in
        ''' Order sequence.
        ''' </summary>
        Public Sub New(ByVal dsChanges As System.Data.DataSet, ByVal iDespatchStatusID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.dsChanges = dsChanges
            Me.iDespatchStatusID = iDespatchStatusID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchStatusUpdateCustomerReceivedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class DespatchStatusUpdateCustomerReceived1
        ''' <summary>
        ''' The response declares no body members, so its
        ''' DespatchStatusUpdateCustomerReceivedResponse wrapper is empty. A caller gets nothing
        ''' back beyond the call completing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductByTypeByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class ProductByTypeByteListRequest
        
        ''' <summary>
        ''' ProductByTypeByteListRequest has no header member. Its body is just this type ID (Order
        ''' 0, sent as 0 when unassigned) and the dealer code.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iProductTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments run iProductTypeID, then strDealerCode.
        ''' </summary>
        Public Sub New(ByVal iProductTypeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iProductTypeID = iProductTypeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductByTypeByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class ProductByTypeByteListResponse
        
        ''' <summary>
        ''' The XmlElement attribute declares the element's schema type as base64Binary, so the byte
        ''' array is written as one base64 text value rather than as a sequence of elements. It is
        ''' the only result in this namespace that is not a DataSet.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public ProductByTypeByteListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' An array is a reference type, so this keeps the caller's array itself. Later writes to
        ''' that array through another variable show up in this field.
        ''' </summary>
        Public Sub New(ByVal ProductByTypeByteListResult() As Byte)
            MyBase.New
            Me.ProductByTypeByteListResult = ProductByTypeByteListResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductDownLoadScheduleListForDate", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class ProductDownLoadScheduleListForDate
        
        ''' <summary>
        ''' Date is a value type, so this element is always sent. Left unassigned, it carries
        ''' midnight on 1 January 0001.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ScheduleDateTime As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments run ScheduleDateTime (Order 0), then strDealerCode (Order 1). Like the other
        ''' product and site requests, this one takes no authentication header.
        ''' </summary>
        Public Sub New(ByVal ScheduleDateTime As Date, ByVal strDealerCode As String)
            MyBase.New
            Me.ScheduleDateTime = ScheduleDateTime
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
End Namespace
