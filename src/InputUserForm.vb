''' <summary>
''' Collects a user ID by barcode scan. Loading centres the form, enables the scanner and focuses
''' the text box. A successful read fills the box and Form1.UserID and closes with OK, while Exit
''' closes with Cancel. Both ways out disable and dispose the scanner before closing.
''' </summary>
Public Class InputUserForm

    Private Sub MoveCenter()
        Dim xHeight As Integer = Screen.PrimaryScreen.WorkingArea.Height
        Dim xWidth As Integer = Screen.PrimaryScreen.WorkingArea.Width

        Me.Location = New System.Drawing.Point((xWidth - Me.Width) / 2, (xHeight - Me.Height) / 2)
    End Sub

    Private Sub InputUserForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '// Move Form To Center
        MoveCenter()

        Barcode1.EnableScanner = True
        TbxInputUser.Focus()
    End Sub

    Private Sub Barcode1_OnRead(ByVal sender As System.Object, ByVal readerData As Symbol.Barcode.ReaderData) Handles Barcode1.OnRead
        ' Any other read result is ignored, so the form stays open with the scanner still enabled.
        If readerData.Result = Symbol.Results.SUCCESS Then
            Dim UserID As String
            UserID = readerData.Text
            TbxInputUser.Text = UserID
            Form1.UserID = UserID
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Barcode1.EnableScanner = False
            Barcode1.Dispose()
            Me.Close()
        End If
    End Sub
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Barcode1.EnableScanner = False
        Barcode1.Dispose()
        Me.Close()
    End Sub
End Class
