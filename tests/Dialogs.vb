Imports System.Threading

''' <summary>
''' Runs a part of the program on its own UI thread and closes each message box it shows, keeping the box's text,
''' so that a test can read what the user would have been told.
''' </summary>
Public Module Dialogs
    Public Function Run(action As Action) As List(Of String)
        Dim shown As New List(Of String)
        Dim failure As Exception = Nothing
        Dim t As New Thread(
            Sub()
                Dim timer As New Windows.Forms.Timer With {.Interval = 200}
                AddHandler timer.Tick,
                    Sub()
                        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                            If f.Modal Then
                                shown.Add(BoxText(f))
                                f.Close()
                            End If
                        Next
                    End Sub
                timer.Start()
                Try
                    action()
                Catch ex As Exception
                    failure = ex
                End Try
                timer.Stop()
            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        If Not t.Join(60000) Then Throw New TimeoutException("the program's code did not return")
        If failure IsNot Nothing Then Throw New Exception("the program's code failed", failure)
        Return shown
    End Function

    ''' <summary>The message of a box (Mono's message box keeps it in a field), else its caption.</summary>
    Private Function BoxText(f As Form) As String
        For Each fi In f.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If fi.FieldType Is GetType(String) AndAlso fi.Name.ToLower().Contains("text") Then Return CStr(fi.GetValue(f))
        Next
        Return f.Text
    End Function
End Module
