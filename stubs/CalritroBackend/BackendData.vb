Namespace Global.CalritroBackend
''' <summary>
''' The data folder described at the top of modMain: users, system settings and each dealer's
''' message folders. Files are read again on every call, so they can be edited while it runs.
''' </summary>
Public Class BackendData
    Private ReadOnly folder As String
    Private ReadOnly importLock As New Object()

    Public Sub New(ByVal dataFolder As String)
        folder = dataFolder
    End Sub

    ''' <summary>
    ''' True when a line of users.txt has this dealer code, user name and password; employeeID and
    ''' dealerCode then hold that line's values (the dealer code as the file writes it).
    ''' </summary>
    Public Function CheckUser(ByVal dealer As String, ByVal userName As String, ByVal password As String, ByRef employeeID As Integer, ByRef dealerCode As String) As Boolean
        For Each fields As String() In ReadLines("users.txt", 4)
            If String.Equals(fields(0), dealer, StringComparison.OrdinalIgnoreCase) AndAlso
               String.Equals(fields(1), userName, StringComparison.OrdinalIgnoreCase) AndAlso
               fields(2) = password Then
                employeeID = CInt(fields(3))
                dealerCode = fields(0)
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' The values of settings.txt for this dealer and setting, in file order.
    ''' </summary>
    Public Function SettingValues(ByVal dealer As String, ByVal settingID As Integer) As List(Of String)
        Dim values As New List(Of String)
        For Each fields As String() In ReadLines("settings.txt", 3)
            If String.Equals(fields(0), dealer, StringComparison.OrdinalIgnoreCase) AndAlso CInt(fields(1)) = settingID Then
                values.Add(fields(2))
            End If
        Next
        Return values
    End Function

    ''' <summary>
    ''' Moves every file waiting in the dealer's inbox (amazon-inbox) to processed (amazon-processed)
    ''' and returns how many moved. A name already in the processed folder gets a time prefix.
    ''' </summary>
    Public Function ImportMessages(ByVal dealerCode As String, ByVal amazon As Boolean) As Integer
        Dim prefix As String = If(amazon, "amazon-", "")
        Dim inbox As String = Path.Combine(folder, dealerCode, prefix & "inbox")
        Dim processed As String = Path.Combine(folder, dealerCode, prefix & "processed")
        SyncLock importLock
            If Not Directory.Exists(inbox) Then Return 0
            Directory.CreateDirectory(processed)
            Dim count As Integer = 0
            For Each message As String In Directory.GetFiles(inbox).OrderBy(Function(f) f, StringComparer.Ordinal)
                Dim target As String = Path.Combine(processed, Path.GetFileName(message))
                If File.Exists(target) Then
                    target = Path.Combine(processed, Now.ToString("yyyyMMddHHmmssfff") & "_" & Path.GetFileName(message))
                End If
                File.Move(message, target)
                count += 1
            Next
            Return count
        End SyncLock
    End Function

    ''' <summary>
    ''' The lines of a data file split into at most fieldCount fields, trimmed; lines with fewer
    ''' fields, blank lines and # lines are skipped. A missing file has no lines.
    ''' </summary>
    Private Function ReadLines(ByVal fileName As String, ByVal fieldCount As Integer) As List(Of String())
        Dim result As New List(Of String())
        Dim fullName As String = Path.Combine(folder, fileName)
        If Not File.Exists(fullName) Then Return result
        For Each line As String In File.ReadAllLines(fullName)
            If line.Trim() = "" OrElse line.TrimStart().StartsWith("#") Then Continue For
            Dim fields() As String = line.Split(New Char() {","c}, fieldCount)
            If fields.Length < fieldCount Then Continue For
            result.Add(fields.Select(Function(f) f.Trim()).ToArray())
        Next
        Return result
    End Function

End Class
End Namespace
