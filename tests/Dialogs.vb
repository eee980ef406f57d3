Imports System.Threading

''' <summary>
''' Runs parts of the program on one UI thread (with its message loop, as the program has), closes each message box
''' they show, keeping the box's text, and keeps what the thread's message loop caught, so that a test can read what
''' the user would have been told.
''' </summary>
Public Module Dialogs
    Private host As Control
    Private shown As New List(Of String)
    ''' <summary>Exceptions the UI thread's message loop caught (handlers run from messages, such as Shown).</summary>
    Public ReadOnly Failures As New List(Of Exception)

    Private Sub StartUi()
        If host IsNot Nothing Then Return
        Dim ready As New ManualResetEventSlim()
        Dim ui As New Thread(
            Sub()
                Dim h As New Control()
                h.CreateControl()
                AddHandler Application.ThreadException, Sub(s, e) Failures.Add(e.Exception)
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
                host = h
                ready.Set()
                Application.Run()
            End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        ready.Wait()
    End Sub

    ''' <summary>Runs the code on the UI thread; answers the boxes it showed; what it throws, the caller gets.</summary>
    Public Function Run(action As Action) As List(Of String)
        StartUi()
        shown = New List(Of String)
        Failures.Clear()
        Dim failure As Exception = Nothing
        host.Invoke(New MethodInvoker(
            Sub()
                Try
                    action()
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub))
        If failure IsNot Nothing Then Throw New Exception("the program's code failed", failure)
        Return shown
    End Function

    ''' <summary>Lets the UI thread handle its messages for a while (Shown, timers, the boxes' closing).</summary>
    Public Sub Pump(milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        While DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>The message of a box (Mono's message box keeps it in a field), else its caption.</summary>
    Private Function BoxText(f As Form) As String
        For Each fi In f.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If fi.FieldType Is GetType(String) AndAlso fi.Name.ToLower().Contains("text") Then Return CStr(fi.GetValue(f))
        Next
        Return f.Text
    End Function
End Module
