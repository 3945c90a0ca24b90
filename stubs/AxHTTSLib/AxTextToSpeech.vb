' Stand-in for the Windows ActiveX text-to-speech control (AxHTTSLib.AxTextToSpeech), which cannot
' be had here. It keeps only the members pelmelio calls and speaks through Debian's espeak-ng with
' the Russian voice.

Namespace AxHTTSLib

    Public Class AxTextToSpeech
        Inherits Control
        Implements ISupportInitialize

        Private initialized As Boolean = False

        Public Property OcxState As AxHost.State

        ''' <summary>
        ''' Words per minute handed to espeak-ng; 0 leaves espeak-ng at its own rate.
        ''' </summary>
        Public Property Speed As Integer

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initialized = True
        End Sub

        ''' <summary>
        ''' Starts espeak-ng on the text and returns while it speaks. Throws before EndInit, as the
        ''' control does, and when espeak-ng cannot be started.
        ''' </summary>
        Public Sub Speak(ByVal text As String)
            If Not initialized Then
                Throw New AxHost.InvalidActiveXStateException("Speak", AxHost.ActiveXInvokeKind.MethodInvoke)
            End If
            Dim info As New ProcessStartInfo("espeak-ng", "-v ru --stdin")
            If Speed > 0 Then info.Arguments &= " -s " & Speed
            info.UseShellExecute = False
            info.RedirectStandardInput = True
            Using speaker As Process = Process.Start(info)
                Dim bytes As Byte() = Encoding.UTF8.GetBytes(text)
                speaker.StandardInput.BaseStream.Write(bytes, 0, bytes.Length)
                speaker.StandardInput.Close()
            End Using
        End Sub

    End Class

End Namespace
