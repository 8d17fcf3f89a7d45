''' <summary>
''' Simple waiting form that centres itself in the primary screen's working area when loaded.
''' SelectServerForm shows and refreshes it after a server is chosen.
''' </summary>
Public Class WaitDialog
    Private Sub MoveCenter()
        Dim xHeight As Integer = Screen.PrimaryScreen.WorkingArea.Height
        Dim xWidth As Integer = Screen.PrimaryScreen.WorkingArea.Width

        Me.Location = New System.Drawing.Point((xWidth - Me.Width) / 2, (xHeight - Me.Height) / 2)
    End Sub

    Private Sub WaitDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '// Move Form To Center
        MoveCenter()
    End Sub
End Class
