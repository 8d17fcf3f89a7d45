' Stand-in for the handheld's barcode scanner library, which these machines lack.
' Written from InputUserForm's calls alone. While EnableScanner is True, each line of standard
' input is one scan, raised as OnRead on the thread that turned the scanner on: a line with text
' is a successful read of that text, an empty line a failed read.
Imports System.ComponentModel
Imports System.Threading

Namespace Barcode

    Public Enum DisabledEnabled
        disabled
        enabled
    End Enum

    Public Enum CodeIdTypes
        None
    End Enum

    Public Enum ScanTypes
        Normal
    End Enum

    Public Class Code39Settings
        Public Code32Prefix, Concatenation, ConvertToCode32, FullAscii, Redundancy, ReportCheckDigit, VerifyCheckDigit As Boolean
    End Class

    Public Class DecoderSettings
        Public CODABAR, CODE128, CODE39, D2OF5, EAN13, EAN8, I2OF5, KOREAN_3OF5, MSI, UPCA, UPCE0 As DisabledEnabled
        Public ReadOnly CODE39Params As New Code39Settings
    End Class

    Public Class ScanSettings
        Public BeepFrequency, BeepTime, LedTime As Integer
        Public CodeIdType As CodeIdTypes
        Public ScanType As ScanTypes
        Public WaveFile As String
    End Class

    Public Class Barcode
        Inherits Component

        ''' <summary>
        ''' This stub never reads the decoder or scan settings, so any input line is reported
        ''' whatever symbologies or beep settings are set. On the real scanner these settings decide
        ''' which codes decode and how a read is signalled.
        ''' </summary>
        Public ReadOnly DecoderParameters As New DecoderSettings
        Public ReadOnly ScanParameters As New ScanSettings
        Public DeviceName As String
        Public Event OnRead(ByVal sender As Object, ByVal readerData As Global.Symbol.Barcode.ReaderData)

        Private Enabled As Boolean

        Public Property EnableScanner() As Boolean
            Get
                Return Enabled
            End Get
            Set(ByVal value As Boolean)
                Enabled = value
                If Enabled Then
                    Dim Context As SynchronizationContext = SynchronizationContext.Current
                    Dim Reader As New Thread(Sub() ReadLines(Context))
                    Reader.IsBackground = True
                    Reader.Start()
                End If
            End Set
        End Property

        Private Sub ReadLines(ByVal Context As SynchronizationContext)
            Do While Enabled
                Dim Line As String = Console.In.ReadLine()
                If Line Is Nothing Then
                    Exit Do
                End If
                Context.Post(Sub(state) Raise(Line), Nothing)
            Loop
        End Sub

        Private Sub Raise(ByVal Line As String)
            If Enabled Then
                RaiseEvent OnRead(Me, New Global.Symbol.Barcode.ReaderData(Line))
            End If
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Enabled = False
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace

Namespace Symbol

    Public Enum Results
        SUCCESS
        FAILED
    End Enum

    Namespace Barcode
        Public Class ReaderData
            Public ReadOnly Result As Results
            Public ReadOnly Text As String

            Public Sub New(ByVal Line As String)
                Text = Line
                Result = If(Line.Length > 0, Results.SUCCESS, Results.FAILED)
            End Sub
        End Class
    End Namespace

End Namespace
