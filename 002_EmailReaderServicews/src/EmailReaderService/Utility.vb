' Declares one queue of strings at module level, so any code in the project can reach the same
' instance by name.
Imports EmailReaderService.ws
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports EmailReaderService.wcfExternalUtility


Namespace Global.EmailReaderService
Public Module Utility
    Public emailQueue As Generic.Queue(Of String)

End Module
End Namespace
