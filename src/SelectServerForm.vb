' Lets the user choose a database server listed in ServerConfig.txt, which sits beside the
' executable. Load adds each comma-separated line to ServerList and shows fields 3 and 1 in
' ListBox1, so list and ServerList indexes match. Connect copies fields 0 to 2 of the chosen line
' into Form1's DBServer, DBName and DBServerIP, shows WaitDialog and closes with OK. Cancel closes
' with Cancel.
Imports System.IO
Public Class SelectServerForm
    Dim ServerList As New ArrayList
    ''' <summary>
    ''' The config file is found in the folder of the running assembly's first module, not in the
    ''' current directory.
    ''' </summary>
    Dim WorkingPath As String = Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.GetModules()(0).FullyQualifiedName)
    Dim ConfigFilePath As String = Path.Combine(WorkingPath, "ServerConfig.txt")
    Private Sub MoveCenter()
        Dim xHeight As Integer = Screen.PrimaryScreen.WorkingArea.Height
        Dim xWidth As Integer = Screen.PrimaryScreen.WorkingArea.Width

        Me.Location = New System.Drawing.Point((xWidth - Me.Width) / 2, (xHeight - Me.Height) / 2)
    End Sub

    Private Sub SelectServerForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '// Move Form To Center
        MoveCenter()

        If File.Exists(ConfigFilePath) Then
            Using ConfigFile As StreamReader = File.OpenText(ConfigFilePath)
                Dim ServerData As String = ""
                Do
                    ServerData = ConfigFile.ReadLine
                    If ServerData Is Nothing Then
                        Exit Do
                    End If

                    ' A line needs at least four fields or the indexing throws; for example
                    ' "a,b,c,d" is listed as "d-b".
                    ListBox1.Items.Add(ServerData.Split(CChar(","))(3) & "-" & ServerData.Split(CChar(","))(1))
                    ServerList.Add(ServerData)
                Loop
            End Using
        Else
            MsgBox("ServerConfig.txt not Found.")
            Me.Close()
            Form1.Close()
        End If


    End Sub

    Private Sub BtnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnConnect.Click
        ' With nothing selected the index is -1, and the click does nothing.
        If ListBox1.SelectedIndex < 0 Then
            Exit Sub
        End If
        Dim ServerData As String = ServerList(ListBox1.SelectedIndex).ToString
        Form1.DBServer = ServerData.Split(CChar(","))(0)
        Form1.DBName = ServerData.Split(CChar(","))(1)
        Form1.DBServerIP = ServerData.Split(CChar(","))(2)

        WaitDialog.Show()
        WaitDialog.Refresh()


        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
