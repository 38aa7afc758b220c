' Stands in for the DTalker text-to-speech control (CreateSystem.DTalker.DTtts).
' Speak hands the text to espeak-ng, which writes it to a WAV file in the background; as there is no
' sound card, the speech length is read from that WAV, and EndStream is raised on the UI thread (by a
' WinForms Timer) once that much time has passed since Speak. If espeak-ng fails, EndStream still comes.
Imports System.IO
Imports System.Threading.Tasks

Namespace CreateSystem.DTalker

    Public Class DTtts
        Inherits UserControl

        ''' <summary>Output format: 39 is 48 kHz, 16 bit, stereo; both names used mean that.</summary>
        Public Enum SpeechAudioFormatType
            SAFT48kHz16BitStereo = 39
            WAVE_FORMAT_48S16 = 39
        End Enum

        Public Class EndStreamEventArgs
            Inherits EventArgs
        End Class

        ''' <summary>Raised when the speech started by Speak has ended (if Event_EndInputStream).</summary>
        Public Event EndStream(sender As Object, e As EndStreamEventArgs)

        Public Property Event_EndInputStream As Boolean
        Public Property Speed As Integer
        Public Property Volume As Integer
        Public Property VoiceName As String
        Public Property StreamFormat As SpeechAudioFormatType = SpeechAudioFormatType.SAFT48kHz16BitStereo

        Private WithEvents EndTimer As New Timer With {.Interval = 50}
        Private started As DateTime
        Private speaking As Task(Of Integer)

        ''' <summary>Starts speaking and returns at once; EndStream follows when the speech is over.</summary>
        Public Sub Speak(text As Object)
            Dim s As String = If(text Is Nothing, "", text.ToString())
            ' Words per minute from Speed (1 to 10); outside that, espeak-ng's own default.
            Dim wpm As Integer = If(Speed >= 1 AndAlso Speed <= 10, 80 + Speed * 20, 0)
            started = DateTime.Now
            speaking = Task.Run(Function() SpeechLength(s, wpm))
            EndTimer.Start()
        End Sub

        ''' <summary>Runs espeak-ng into a temporary WAV and returns its length in milliseconds.</summary>
        Private Shared Function SpeechLength(text As String, wpm As Integer) As Integer
            Dim wav As String = Path.GetTempFileName()
            Try
                ' The leading space keeps a text such as "-5円なり" from being read as an option.
                Dim args As String = "-v ja -w """ & wav & """" & If(wpm > 0, " -s " & wpm, "") &
                    " "" " & text.Replace("""", "") & """"
                Dim info As New ProcessStartInfo("espeak-ng", args) With {.UseShellExecute = False, .CreateNoWindow = True}
                Using p As Process = Process.Start(info)
                    p.WaitForExit()
                End Using
                ' espeak-ng writes the plain 44-byte header: byte rate at 28, data size at 40.
                Using r As New BinaryReader(File.OpenRead(wav))
                    r.BaseStream.Position = 28
                    Dim byteRate As Integer = r.ReadInt32()
                    r.BaseStream.Position = 40
                    Return CInt(r.ReadInt32() * 1000L \ byteRate)
                End Using
            Catch ex As Exception
                Return 500 ' espeak-ng missing or failed: end after a short time.
            Finally
                File.Delete(wav)
            End Try
        End Function

        Private Sub EndTimer_Tick(sender As Object, e As EventArgs) Handles EndTimer.Tick
            If Not speaking.IsCompleted OrElse (DateTime.Now - started).TotalMilliseconds < speaking.Result Then Return
            EndTimer.Stop()
            If Event_EndInputStream Then RaiseEvent EndStream(Me, New EndStreamEventArgs())
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then EndTimer.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
