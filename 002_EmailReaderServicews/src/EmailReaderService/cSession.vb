' Holds application-wide session state as shared fields, so every part of the program reads and
' writes one copy without creating an instance. The settings-driven properties look up a row in
' the tblSystemSetting table of SystemSettings by its SystemSettingID. When the data set is
' Nothing, the row is absent or its value is null, they fall back to a default, so SystemSettings
' must be loaded before they report real values. The shift ID combines a cached field with a
' refresh through the oWS service.
Imports EmailReaderService.ws
Namespace Global.EmailReaderService
Public Class cSession
    ''' <summary>
    ''' Backing store for ShiftID: it keeps the last value set or fetched and is returned unchanged
    ''' when no refresh applies.
    ''' </summary>
    Private Shared fShiftID As Int32
    Public Shared UserName As String
    Public Shared Password As String
    Public Shared UserFullName As String
    Public Shared LogedInEmployeeID As Int32
    Public Shared LogedInSiteID As Int32
    Public Shared LogedInCountryID As Int32
    Public Shared LogedInWorkstationID As Int32
    Public Shared bWorkstationRegistered As Boolean
    Public Shared bWorkstationActive As Boolean
    Public Shared LogedInWorkstationReference As String
    ''' <summary>
    ''' Both start at 1 until the session assigns real currency and country values.
    ''' </summary>
    Public Shared CurrencyID As Integer = 1
    Public Shared CountryID As Integer = 1
    Public Shared ServerPath As String
    Public Shared ProductClassTrackingList As DataSet
    Public Shared TrackableFormatList As DataSet
    Public Shared EmployeeFunction As DataSet
    Public Shared PaymentMethod As DataSet
    Public Shared CurrencySymbol As String = ""
    Public Shared ReceiptPrinter As String
    Public Shared ReportPrinter As String
    Public Shared CompanyData As DataSet
    Public Shared EmployeeData As DataSet
    Public Shared MacAddress As String
    Public Shared CompanyProfitMargin As Double
    Public Shared ValidatedEmployeeID As Integer
    Public Shared dsCache As New DataSet
    Public Shared dsSaleEmptyCache As New DataSet
    Public Shared BrandID As Integer
    Public Shared LogedInSiteName As String = ""
    Public Shared bIsDirectPrinting As Boolean
    Public Shared ComPort As String
    Public Shared IsBankdetailsChange As Boolean
    Public Shared SitePostCode As String
    ''' <summary>
    ''' Passed with every shift lookup made in ShiftID.
    ''' </summary>
    Public Shared DealerCode As String = "D1"
    Public Shared SalesPerson As String
    Public Shared SearchCustomerFirst As Boolean = True
    Public Shared bRefreshDataAfterSale As Boolean = True
    Public Shared bRefreshDataAfterSaleInProgress As Boolean = True
    Public Shared BrandName As String = ""
    Public Shared dsSiteChannels As DataSet
    Public Shared SystemSettings As DataSet
    Public Shared BaudRate As Integer
    Public Shared UseDealerPriceasCost As Boolean

    Public Shared CurentProfileStatus As String
    ''' <summary>
    ''' The profile that the signed-in controller works on; its log sits in a folder of this name.
    ''' </summary>
    Public Shared cProfileName As String = ""

    Public Shared ReadOnly Property BusyMousePointer() As System.Windows.Forms.Cursor
        Get
            Return System.Windows.Forms.Cursors.WaitCursor
        End Get
    End Property

    Public Shared ReadOnly Property NormalMousePointer() As System.Windows.Forms.Cursor
        Get
            Return System.Windows.Forms.Cursors.Default
        End Get
    End Property

    ''' <summary>
    ''' Refreshes the cached ID in only two cases. When the single-shift setting is on, it asks for
    ''' the site's latest shift with workstation 0, ignoring the signed-in workstation. Otherwise it
    ''' refreshes only when bNotClosed is True, asking for the latest shift of this site and
    ''' workstation. In every other case it returns the cached value, so a caller needing the
    ''' current shift must pass True. Each refresh passes the old ID in and overwrites the cache
    ''' with the result.
    ''' </summary>
    Public Shared Property ShiftID(Optional ByVal bNotClosed As Boolean = False) As Int32
        Get
            If bSingleShiftForSite Then
                fShiftID = oWS.ShiftLastestIDSelect(fShiftID, LogedInSiteID,0,bNotClosed, DealerCode)
            ElseIf bNotClosed Then
                fShiftID = oWS.ShiftLastestIDSelect(fShiftID, LogedInSiteID, LogedInWorkstationID, bNotClosed, DealerCode)
            End If
            Return fShiftID
        End Get
        Set(ByVal value As Int32)
            fShiftID = value
        End Set
    End Property

    Public Shared ReadOnly Property bSingleShiftForSite() As Boolean
        Get
            Dim SingleShiftForSiteVal As Boolean = False
            ' Only the first row with ID 23 counts, and only a value that trims and upper-cases to
            ' TRUE gives True, so " true " qualifies while "1" or "Yes" give False.
            If Not SystemSettings Is Nothing AndAlso SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=23").Length > 0 Then
                Dim oDrSystemSetting As DataRow = SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=23")(0)
                SingleShiftForSiteVal = (Not IsDBNull(oDrSystemSetting("Value"))) AndAlso (CStr(oDrSystemSetting("Value")).Trim.ToUpper = "TRUE")

            End If
            Return SingleShiftForSiteVal
        End Get
    End Property

    ''' <summary>
    ''' Same lookup and TRUE test as bSingleShiftForSite, applied to setting 24.
    ''' </summary>
    Public Shared ReadOnly Property bDoNotUsePutAway() As Boolean
        Get
            Dim DoNotUsePutAwayVal As Boolean = False
            If Not SystemSettings Is Nothing AndAlso SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=24").Length > 0 Then
                Dim oDrSystemSetting As DataRow = SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=24")(0)
                DoNotUsePutAwayVal = (Not IsDBNull(oDrSystemSetting("Value"))) AndAlso (CStr(oDrSystemSetting("Value")).Trim.ToUpper = "TRUE")

            End If
            Return DoNotUsePutAwayVal
        End Get
    End Property

    Public Shared ReadOnly Property TillFloatAmount() As Decimal
        Get
            Dim fTillFloatAmount As Decimal = 0
            If Not SystemSettings Is Nothing AndAlso SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=26").Length > 0 Then
                Dim oDrSystemSetting As DataRow = SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=26")(0)
                ' A null value gives 0; any other value goes through CDec, so text that is not a
                ' number throws here rather than yielding 0.
                fTillFloatAmount = If(IsDBNull(oDrSystemSetting("Value")), 0D, CDec(oDrSystemSetting("Value")))
            End If
            Return fTillFloatAmount
        End Get
    End Property


    Public Shared ReadOnly Property bWithoutGRNDeliveryReference() As Decimal
        Get
            Dim WithoutGRNDeliveryReferenceVal As Boolean = False
            If Not SystemSettings Is Nothing AndAlso SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=41").Length > 0 Then
                Dim oDrSystemSetting As DataRow = SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=41")(0)
                WithoutGRNDeliveryReferenceVal = (Not IsDBNull(oDrSystemSetting("Value"))) AndAlso (CStr(oDrSystemSetting("Value")).Trim.ToUpper = "TRUE")
            End If
            Return WithoutGRNDeliveryReferenceVal
        End Get
    End Property

    Public Shared ReadOnly Property bShowTrackableDetails() As Decimal
        Get
            Dim ShowTrackableDetailsVal As Boolean = False
            ' Same lookup and TRUE test as the other flags, applied to setting 42; setting 41
            ' above works the same way.
            If Not SystemSettings Is Nothing AndAlso SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=42").Length > 0 Then
                Dim oDrSystemSetting As DataRow = SystemSettings.Tables("tblSystemSetting").Select("SystemSettingID=42")(0)
                ShowTrackableDetailsVal = (Not IsDBNull(oDrSystemSetting("Value"))) AndAlso (CStr(oDrSystemSetting("Value")).Trim.ToUpper = "TRUE")

            End If
            Return ShowTrackableDetailsVal

        End Get
    End Property

End Class
End Namespace
