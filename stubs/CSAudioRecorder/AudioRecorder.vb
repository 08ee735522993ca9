' Stand-in for the CSAudioRecorder library (a recording device), which is not available here.
' There is no microphone: it offers one silent source and, on Stop, writes a valid WAV file
' (PCM, 16 bits, mono, 8 kHz) of silence as long as the recording lasted.
Imports System.ComponentModel
Imports System.IO
Imports System.Text
Imports System.Windows.Forms

Namespace CSAudioRecorder

    Public Class AudioRecorder
        Inherits Component

        Private Const Muestras As Integer = 8000
        Private inicio As DateTime
        Private grabando As Boolean

        Public Property AudioSource As String
        Public Property FileName As String
        Public ReadOnly Property RecordedTime As TimeSpan

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Function GetAudioSources() As String()
            Return {"Silencio (sin micrófono)"}
        End Function

        Public Sub Start()
            inicio = DateTime.Now
            grabando = True
        End Sub

        Public Sub [Stop]()
            If Not grabando Then Return
            grabando = False
            _RecordedTime = DateTime.Now - inicio
            Dim datos As Integer = CInt(_RecordedTime.TotalSeconds * Muestras) * 2
            Using w As New BinaryWriter(File.Create(FileName))
                w.Write(Encoding.ASCII.GetBytes("RIFF"))
                w.Write(36 + datos)
                w.Write(Encoding.ASCII.GetBytes("WAVEfmt "))
                w.Write(16)
                w.Write(CShort(1))
                w.Write(CShort(1))
                w.Write(Muestras)
                w.Write(Muestras * 2)
                w.Write(CShort(2))
                w.Write(CShort(16))
                w.Write(Encoding.ASCII.GetBytes("data"))
                w.Write(datos)
                w.Write(New Byte(datos - 1) {})
            End Using
        End Sub
    End Class

    Public Class AudioVisualization
        Inherits Control
    End Class

End Namespace
