Imports System.IO
Imports System.Windows.Forms
Imports CS_UpdateStock_Mobile
Imports CS_UpdateStock_Mobile.My
Imports Xunit

' The forms share the program's default instances, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' ShowDialog blocks until the form closes, so each test drives its buttons from a Shown handler,
''' or from console scans, before asserting.
''' </summary>
Public Class FormTests
    Shared Sub New()
        WriteConfig()
    End Sub

    Shared Sub WriteConfig()
        File.WriteAllLines(Path.Combine(Path.GetDirectoryName(GetType(Form1).Assembly.Location), "ServerConfig.txt"), {"srvA,dbA,127.0.0.1,A", "srvB,dbB,127.0.0.2,B"})
    End Sub

    <Fact>
    Public Sub ConnectHandsTheSelectedServerToForm1()
        Dim Dialog As New SelectServerForm
        Dim StayedOpen As Boolean
        AddHandler Dialog.Shown, Sub()
                                     ' The list is read and the file let go, so it can be written again.
                                     WriteConfig()
                                     ' This first click comes with nothing selected, and
                                     ' StayedOpen records that the dialog did not close on it.
                                     Dialog.BtnConnect.PerformClick()
                                     StayedOpen = Dialog.Visible
                                     ' Index 1 is the srvB line, so Form1 should then hold srvB,
                                     ' dbB and 127.0.0.2.
                                     Dialog.ListBox1.SelectedIndex = 1
                                     Dialog.BtnConnect.PerformClick()
                                 End Sub
        Assert.Equal(DialogResult.OK, Dialog.ShowDialog())
        Assert.True(StayedOpen)
        Assert.Equal({"A-dbA", "B-dbB"}, Dialog.ListBox1.Items.Cast(Of String)())
        Assert.Equal({"srvB", "dbB", "127.0.0.2"}, {Forms.Form1.DBServer, Forms.Form1.DBName, Forms.Form1.DBServerIP})
        ' Connecting leaves the wait dialog visible, since in the program it is Form1's load that
        ' closes it. Closing it here keeps it from leaking into the next test.
        Assert.True(Forms.WaitDialog.Visible)
        Forms.WaitDialog.Close()
    End Sub

    <Fact>
    Public Sub CancelAnswersCancel()
        Dim Dialog As New SelectServerForm
        AddHandler Dialog.Shown, Sub() Dialog.BtnCancel.PerformClick()
        Assert.Equal(DialogResult.Cancel, Dialog.ShowDialog())
    End Sub

    <Fact>
    Public Sub AGoodScanSignsInAfterAFailedOne()
        ' The first line is empty, so it arrives as a failed read. USER42 follows as a successful
        ' read, which signs in and closes the dialog with OK, so no Shown handler is needed.
        Console.SetIn(New StringReader(vbLf & "USER42" & vbLf))
        Dim Dialog As New InputUserForm
        Assert.Equal(DialogResult.OK, Dialog.ShowDialog())
        Assert.Equal("USER42", Dialog.TbxInputUser.Text)
        Assert.Equal("USER42", Forms.Form1.UserID)
        Assert.False(Dialog.Barcode1.EnableScanner)
    End Sub

    <Fact>
    Public Sub CancelTurnsTheScannerOff()
        ' An empty reader ends input at once, so no scan can arrive before the exit click.
        Console.SetIn(New StringReader(""))
        Dim Dialog As New InputUserForm
        AddHandler Dialog.Shown, Sub() Dialog.BtnExit.PerformClick()
        Assert.Equal(DialogResult.Cancel, Dialog.ShowDialog())
        Assert.False(Dialog.Barcode1.EnableScanner)
    End Sub

    <Fact>
    Public Sub Form1ShowsTheSignedInUserAndServer()
        Console.SetIn(New StringReader("USER7" & vbLf))
        ' This handler is on the default SelectServerForm instance, which is the one Form1's load
        ' shows. Index 0 picks srvA, dbA and 127.0.0.1.
        AddHandler Forms.SelectServerForm.Shown, Sub()
                                                     Forms.SelectServerForm.ListBox1.SelectedIndex = 0
                                                     Forms.SelectServerForm.BtnConnect.PerformClick()
                                                 End Sub
        ' Show runs Form1_Load, which opens both dialogs modally. Show returns only after the
        ' server choice and the USER7 scan are done.
        Forms.Form1.Show()
        Assert.Equal("User: USER7" & vbCrLf & "Server: srvA" & vbCrLf & "Database: dbA" & vbCrLf & "IP: 127.0.0.1", Forms.Form1.Label1.Text)
        ' Form1_Load closed the wait dialog between the two dialogs.
        Assert.False(Forms.WaitDialog.Visible)
        Forms.Form1.Close()
    End Sub
End Class
