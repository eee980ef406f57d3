Imports System.IO

''' <summary>
''' Hands a personalization text to the EzCad laser engraver: the text is written to a text file named by the
''' sku in D:\dtf\ezcad\ (the folder of the program's DTF work files), where the sku's EzCad template reads its
''' variable text from. A new text replaces the file's old one.
''' </summary>
Public Class laserMarking
    ''' <summary>D:\dtf\ezcad, joined with the system's own separator, so that under Mono too it is one folder.</summary>
    Public Shared ReadOnly EzCadFolder As String = Path.Combine("D:" & Path.DirectorySeparatorChar, "dtf", "ezcad")
    Private errMsg As String = ""

    Public Function outputEzCad(sku As String, text As String) As Boolean
        errMsg = ""
        If sku Is Nothing OrElse sku.Trim() = "" Then
            errMsg = "sku is required!"
            Return False
        End If
        If text Is Nothing OrElse text.Trim() = "" Then
            errMsg = "marking text is required!"
            Return False
        End If
        Try
            Directory.CreateDirectory(EzCadFolder)
            File.WriteAllText(Path.Combine(EzCadFolder, sku.Trim() & ".txt"), text)
            Return True
        Catch ex As Exception
            errMsg = "EzCad file for " & sku & " can not be written: " & ex.Message
            Return False
        End Try
    End Function

    Public Function getErrMsg() As String
        Return errMsg
    End Function
End Class
