''' <summary>
''' Shows a profile's import log, read-only. frmSettings.btnViewLog fills rtbView and shows the form.
''' </summary>
Public Class frmViewLog

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
