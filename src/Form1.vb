''' <summary>
''' On load it shows the server dialog, closes the wait dialog, then shows the user dialog, and
''' closes itself unless each dialog returns OK. The label shows the user, server, database and IP
''' that those dialogs left in the public fields.
''' </summary>
Public Class Form1
    Public DBServer As String
    Public DBName As String
    Public DBServerIP As String
    Public UserID As String

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If SelectServerForm.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Me.Close()
            Exit Sub
        End If
        WaitDialog.Close()

        If InputUserForm.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Me.Close()
            Exit Sub
        End If
        Label1.Text = "User: " & UserID & vbCrLf & "Server: " & DBServer & vbCrLf & "Database: " & DBName & vbCrLf & "IP: " & DBServerIP
    End Sub
End Class
