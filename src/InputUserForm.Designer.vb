<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InputUserForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.TbxInputUser = New System.Windows.Forms.TextBox
        Me.BtnExit = New System.Windows.Forms.Button
        Me.Barcode1 = New Barcode.Barcode
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(3, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(205, 20)
        Me.Label1.Text = "Please Scan your User ID Barcode"
        '
        'TbxInputUser
        '
        Me.TbxInputUser.Location = New System.Drawing.Point(3, 27)
        Me.TbxInputUser.Name = "TbxInputUser"
        Me.TbxInputUser.Size = New System.Drawing.Size(205, 23)
        Me.TbxInputUser.TabIndex = 1
        '
        'BtnExit
        '
        Me.BtnExit.Location = New System.Drawing.Point(136, 54)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(72, 20)
        Me.BtnExit.TabIndex = 2
        Me.BtnExit.Text = "Cancel"
        '
        'Barcode1
        '
        Me.Barcode1.DecoderParameters.CODABAR = Barcode.DisabledEnabled.enabled
        Me.Barcode1.DecoderParameters.CODE128 = Barcode.DisabledEnabled.enabled
        Me.Barcode1.DecoderParameters.CODE39 = Barcode.DisabledEnabled.enabled
        Me.Barcode1.DecoderParameters.CODE39Params.Code32Prefix = False
        Me.Barcode1.DecoderParameters.CODE39Params.Concatenation = False
        Me.Barcode1.DecoderParameters.CODE39Params.ConvertToCode32 = False
        Me.Barcode1.DecoderParameters.CODE39Params.FullAscii = False
        Me.Barcode1.DecoderParameters.CODE39Params.Redundancy = False
        Me.Barcode1.DecoderParameters.CODE39Params.ReportCheckDigit = False
        Me.Barcode1.DecoderParameters.CODE39Params.VerifyCheckDigit = False
        Me.Barcode1.DecoderParameters.D2OF5 = Barcode.DisabledEnabled.disabled
        Me.Barcode1.DecoderParameters.EAN13 = Barcode.DisabledEnabled.enabled
        Me.Barcode1.DecoderParameters.EAN8 = Barcode.DisabledEnabled.enabled
        Me.Barcode1.DecoderParameters.I2OF5 = Barcode.DisabledEnabled.enabled
        Me.Barcode1.DecoderParameters.KOREAN_3OF5 = Barcode.DisabledEnabled.enabled
        Me.Barcode1.DecoderParameters.MSI = Barcode.DisabledEnabled.enabled
        Me.Barcode1.DecoderParameters.UPCA = Barcode.DisabledEnabled.enabled
        Me.Barcode1.DecoderParameters.UPCE0 = Barcode.DisabledEnabled.enabled
        Me.Barcode1.DeviceName = Nothing
        Me.Barcode1.EnableScanner = False
        Me.Barcode1.ScanParameters.BeepFrequency = 2670
        Me.Barcode1.ScanParameters.BeepTime = 200
        Me.Barcode1.ScanParameters.CodeIdType = CType(0, Barcode.CodeIdTypes)
        Me.Barcode1.ScanParameters.LedTime = 3000
        Me.Barcode1.ScanParameters.ScanType = CType(0, Barcode.ScanTypes)
        Me.Barcode1.ScanParameters.WaveFile = ""
        '
        'InputUserForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(211, 74)
        Me.ControlBox = False
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.TbxInputUser)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "InputUserForm"
        Me.Text = "InputUserForm"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TbxInputUser As System.Windows.Forms.TextBox
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents Barcode1 As Barcode.Barcode
End Class
