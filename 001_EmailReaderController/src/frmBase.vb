' Gives a window its own title-bar behaviour: the constructor picks a background from the
' session's company data, and WndProc reports resize edges to Windows. Pressing the left button on
' pnlTitleBar starts a native window drag, and picture boxes act as minimize, maximize/restore and
' close buttons with hover colours. The isMaximized flag is shared state that only pbRestore_Click
' reads and flips.
Imports System.Runtime.InteropServices

Public Class frmBase

#Region "Constructor"

    ''' <summary>
    ''' Constructor
    ''' </summary>
    Public Sub New()

        InitializeComponent()

        ' Any exception here, such as a missing table or an empty tblCompany, is swallowed, so the
        ' form keeps whatever background it already had.
        Try
            'holds master company data in a dataset that can be accessed from any form
            Dim oCompanyData As DataSet = cSession.CompanyData
            If oCompanyData Is Nothing Then
                Me.BackgroundImage = My.Resources.ss_inner_bg
            Else
                ' Only the first company row is consulted, and a True bTestSystem selects the
                ' test-system background.
                If oCompanyData.Tables("tblCompany").Rows(0).Item("bTestSystem") = True Then
                    'set the background image to the test system pic
                    Me.BackgroundImage = My.Resources.test_sub_page_background
                Else
                    Me.BackgroundImage = My.Resources.ss_inner_bg
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Form Variables"
    ''' <summary>
    ''' Only pbRestore_Click updates this, so it follows that button's clicks rather than every
    ''' change to WindowState.
    ''' </summary>
    Dim isMaximized As Boolean = False
#End Region

    <DllImport("user32.dll")> _
    Public Shared Function ReleaseCapture() As Boolean
    End Function

    <DllImport("user32.dll")> _
    Public Shared Function SendMessage(hWnd As IntPtr, Msg As Integer, wParam As Integer, lParam As Integer) As Integer
    End Function

    ''' <summary>
    ''' Sending WM_NCLBUTTONDOWN with HT_CAPTION makes Windows treat the press as one on a real
    ''' caption, so it runs its own move loop.
    ''' </summary>
    Public Const WM_NCLBUTTONDOWN As Integer = &HA1
    Public Const HT_CAPTION As Integer = &H2

    Protected Overrides Sub WndProc(ByRef m As Message)
        Dim handled As Boolean = False

        ' &H84 is WM_NCHITTEST; answering with a hit-test code lets
        ' Windows resize this borderless form from a 10-pixel band along each edge.
        If m.Msg = &H84 Then
            ' LParam carries screen coordinates packed in its low 32 bits, with x in the low word
            ' and y in the high word. Point(Integer) splits them back out as signed values, so
            ' negative coordinates on monitors left of or above the primary one survive, and then
            ' they are mapped to client coordinates.
            Dim hitPoint As Point = Me.PointToClient(New Point(BitConverter.ToInt32(BitConverter.GetBytes(m.LParam.ToInt64()), 0)))
            Dim clientSize As Size = Me.Size

            ' Each key is a Win32 hit-test code, and its rectangle is a 10-pixel band. Corners are
            ' 10x10 squares and edges start 10 pixels in, so no two areas overlap. For example, on
            ' an 800x600 form, the point (795, 300) lies only in &HB's rectangle (790, 10, 10,
            ' 580), which is the right edge.
            Dim hitArea As New Dictionary(Of UInteger, Rectangle)()
            hitArea.Add(&H10, New Rectangle(0, clientSize.Height - 10, 10, 10))
            hitArea.Add(&HF, New Rectangle(10, clientSize.Height - 10, clientSize.Width - 20, 10))
            hitArea.Add(&H11, New Rectangle(clientSize.Width - 10, clientSize.Height - 10, 10, 10))
            hitArea.Add(&HB, New Rectangle(clientSize.Width - 10, 10, 10, clientSize.Height - 20))
            hitArea.Add(&HE, New Rectangle(clientSize.Width - 10, 0, 10, 10))
            hitArea.Add(&HC, New Rectangle(10, 0, clientSize.Width - 20, 10))
            hitArea.Add(&HD, New Rectangle(0, 0, 10, 10))
            hitArea.Add(&HA, New Rectangle(0, 10, 10, clientSize.Height - 20))

            For Each i As KeyValuePair(Of UInteger, Rectangle) In hitArea
                ' A maximized window offers no resize zones.
                If (Not Me.WindowState = FormWindowState.Maximized) AndAlso i.Value.Contains(hitPoint) Then
                    m.Result = CType(i.Key, IntPtr)
                    handled = True
                    Exit For
                End If
            Next
        End If

        ' Points outside every band, and all other messages, get default processing.
        If Not handled Then
            MyBase.WndProc(m)
        End If
    End Sub

    Private Sub pbRestore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbRestore.Click
        ' The button image shows what the next click will do.
        If Not (isMaximized) Then
            Me.WindowState = FormWindowState.Maximized
            pbRestore.Image = My.Resources.restore_down_new
            isMaximized = True
        Else
            Me.WindowState = FormWindowState.Normal
            pbRestore.Image = My.Resources.maximize_new
            isMaximized = False
        End If
    End Sub

    Private Sub pbMinimize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub pbClose_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbClose.MouseEnter
        pbClose.BackColor = Color.Red
    End Sub

    Private Sub pbClose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbClose.MouseLeave
        pbClose.BackColor = Color.Transparent
    End Sub

    Private Sub pbRestore_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbRestore.MouseEnter
        pbRestore.BackColor = Color.Silver
    End Sub

    Private Sub pbRestore_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbRestore.MouseLeave
        pbRestore.BackColor = Color.Transparent
    End Sub

    Private Sub pbMinimize_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbMinimize.MouseEnter
        pbMinimize.BackColor = Color.Silver
    End Sub

    Private Sub pbMinimize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbMinimize.MouseLeave
        pbMinimize.BackColor = Color.Transparent
    End Sub

    Private Sub pnlTitleBar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlTitleBar.MouseDown
        If (e.Button = System.Windows.Forms.MouseButtons.Left) Then
            ' Releasing the panel's mouse capture is needed before the synthesized caption press,
            ' so that Windows can take over the drag.
            ReleaseCapture()
            SendMessage(Me.Handle, WM_NCLBUTTONDOWN, HT_CAPTION, 0)
        End If
    End Sub

    Private Sub pbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbClose.Click
        Me.Close()
    End Sub

End Class
