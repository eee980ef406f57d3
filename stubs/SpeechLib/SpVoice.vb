' Stand-in for the Windows SAPI voice (SpeechLib's SpVoice, ProgId SAPI.SpVoice) that CreateObject("sapi.spvoice")
' makes: it speaks through Debian's espeak-ng (English, America), with SAPI's rate (-10..10) and volume (0..100).
' Under Mono, CreateObject finds this class by its ProgId among the assemblies beside the program.
Imports System.Diagnostics
Imports System.Runtime.InteropServices

Namespace SpeechLib

    ''' <summary>A voice the engine can speak with (an espeak-ng voice).</summary>
    Public Class SpObjectToken
        Friend ReadOnly EspeakVoice As String

        Friend Sub New(espeakVoice As String)
            Me.EspeakVoice = espeakVoice
        End Sub
    End Class

    ''' <summary>The installed voices, indexed from 0.</summary>
    Public Class SpObjectTokens
        Private ReadOnly tokens As SpObjectToken()

        Friend Sub New(tokens As SpObjectToken())
            Me.tokens = tokens
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return tokens.Length
            End Get
        End Property

        Public Function Item(index As Integer) As SpObjectToken
            Return tokens(index)
        End Function
    End Class

    ''' <summary>The voice; GetVoices lists English (America) male (0) and female (1).</summary>
    <ProgId("SAPI.SpVoice")>
    Public Class SpVoice
        Private Const SVSFlagsAsync As Integer = 1
        Private Shared ReadOnly Installed As SpObjectToken() = {
            New SpObjectToken("en-us"),
            New SpObjectToken("en-us+f3")}

        Private volumeLevel As Integer = 100
        Private rateLevel As Integer = 0

        Public Property Voice As SpObjectToken = Installed(0)

        ''' <summary>Speaking rate from -10 (a third of normal speed) to 10 (three times).</summary>
        Public Property Rate As Integer
            Get
                Return rateLevel
            End Get
            Set(value As Integer)
                If value < -10 OrElse value > 10 Then Throw New COMException("The rate must be from -10 to 10.", &H80070057)
                rateLevel = value
            End Set
        End Property

        ''' <summary>Volume from 0 to 100.</summary>
        Public Property Volume As Integer
            Get
                Return volumeLevel
            End Get
            Set(value As Integer)
                If value < 0 OrElse value > 100 Then Throw New COMException("The volume must be from 0 to 100.", &H80070057)
                volumeLevel = value
            End Set
        End Property

        Public Function GetVoices(Optional requiredAttributes As String = "", Optional optionalAttributes As String = "") As SpObjectTokens
            Return New SpObjectTokens(Installed)
        End Function

        ''' <summary>Speaks the text with the voice, rate and volume; waits until it is spoken unless flags has SVSFlagsAsync. Returns the stream number.</summary>
        Public Function Speak(text As String, Optional flags As Integer = 0) As Integer
            Dim wordsPerMinute = CInt(Math.Round(175 * Math.Pow(3, rateLevel / 10.0)))
            Dim psi As New ProcessStartInfo("espeak-ng", String.Format("-v {0} -s {1} -a {2}", Voice.EspeakVoice, wordsPerMinute, volumeLevel)) With {
                .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardError = True, .CreateNoWindow = True}
            Dim p As Process
            Try
                p = Process.Start(psi)
            Catch ex As ComponentModel.Win32Exception
                Throw New COMException("No speech engine: espeak-ng could not be started (" & ex.Message & ").", &H80004005)
            End Try
            p.StandardInput.Write(If(text, ""))
            p.StandardInput.Close()
            p.BeginErrorReadLine()
            If (flags And SVSFlagsAsync) = 0 Then p.WaitForExit()
            Return 1
        End Function
    End Class
End Namespace
