' Wraps a SAPI voice created once per instance. Speak selects the second installed voice before
' speaking and ignores any failure, and setVoice sets the rate and volume.
Imports System

Public Class speak
    Private voiceSpeak As Object = CreateObject("sapi.spvoice")
    Public Function Speak(ByVal str As String) As Boolean
        Try
            voiceSpeak.Voice = voiceSpeak.GetVoices.Item(1)
            voiceSpeak.Speak(str)
        Catch ex As Exception
        End Try

    End Function

    Public Function setVoice(ByVal rate As Integer, ByVal vol As Integer)
        voiceSpeak.Rate = rate
        voiceSpeak.Volume = vol
    End Function

End Class
