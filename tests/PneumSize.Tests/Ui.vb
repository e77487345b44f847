Option Strict Off
Option Explicit On
Imports System.Collections.Generic

''' <summary>
''' Test helpers: answer the modal dialogs and message boxes that the program opens, the way a user
''' would, while a step runs on the test's thread.
''' </summary>
Friend Module Ui

    ''' <summary>
    ''' Runs the step; every modal dialog it opens (message boxes included) is handed to answer on the
    ''' UI thread at each showing, once its Load has returned, as a user sees it, and answer clicks or
    ''' closes it. Returns the texts of the message boxes seen. An exception thrown by an answer closes
    ''' that dialog and every later one, so that the step ends, and then fails the test; so does a step
    ''' still running after two minutes (a dialog that its answer left open), naming the windows open
    ''' and where the step waits.
    ''' </summary>
    Function Answering(ByVal answer As Action(Of Form), ByVal stepToRun As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim handled As New HashSet(Of Form)
        Dim watched As New HashSet(Of Form)
        Dim hidden As EventHandler = Sub(sender, e) If Not DirectCast(sender, Form).Visible Then handled.Remove(DirectCast(sender, Form))
        Dim failure As Exception = Nothing
        Dim active = True
        Dim deadline = Now.AddMinutes(2)
        Dim ticker As New Timer With {.Interval = 100}
        AddHandler ticker.Tick, Sub()
                                    If failure Is Nothing AndAlso Now > deadline Then
                                        failure = New TimeoutException("The step still runs after two minutes. Open windows: " &
                                            String.Join(", ", Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible).Select(Function(f) f.GetType().Name & " """ & f.Text & """" & If(f.Modal, " (modal)", ""))) &
                                            vbLf & "The step waits at:" & vbLf & Environment.StackTrace)
                                    End If
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If Not (f.Modal AndAlso f.Visible) OrElse Loading(f) Then Continue For
                                        If failure IsNot Nothing Then
                                            f.Close()
                                        ElseIf handled.Add(f) Then
                                            If watched.Add(f) Then AddHandler f.VisibleChanged, hidden
                                            If IsMessageBox(f) Then seen.Add(MessageText(f))
                                            f.BeginInvoke(New MethodInvoker(
                                                Sub()
                                                    ' Not after the step, nor on a dialog hidden since or
                                                    ' whose Load has begun meanwhile (then a later tick retries).
                                                    If Not active OrElse f.IsDisposed OrElse Not f.Visible Then Return
                                                    If Loading(f) Then
                                                        handled.Remove(f)
                                                        Return
                                                    End If
                                                    Try
                                                        If failure Is Nothing Then answer(f)
                                                    Catch ex As Exception
                                                        failure = ex
                                                        If Not f.IsDisposed Then f.Close()
                                                    End Try
                                                End Sub))
                                        End If
                                    Next
                                End Sub
        ticker.Start()
        Try
            stepToRun()
            Application.DoEvents()
        Finally
            active = False
            ticker.Stop()
            ticker.Dispose()
            For Each f In watched
                RemoveHandler f.VisibleChanged, hidden
            Next
        End Try
        If failure IsNot Nothing Then Throw New Xunit.Sdk.XunitException("An answer to a dialog failed: " & failure.ToString())
        Return seen
    End Function

    ''' <summary>
    ''' Whether the form's own Load handler is on the stack: a form whose Load calls DoEvents (CenterForm
    ''' does) is visible and modal before its Load has made all its controls, at every showing.
    ''' </summary>
    Function Loading(ByVal f As Form) As Boolean
        Return New Diagnostics.StackTrace().GetFrames().Any(Function(s) s.GetMethod().DeclaringType Is f.GetType() AndAlso s.GetMethod().Name.EndsWith("_Load"))
    End Function

    Function IsMessageBox(ByVal f As Form) As Boolean
        Return f.GetType().Name = "MessageBoxForm"
    End Function

    Function MessageText(ByVal f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(field Is Nothing, f.Text, CStr(field.GetValue(f)))
    End Function

    ''' <summary>Closes a dialog as if the given button had been pressed.</summary>
    Sub Reply(ByVal f As Form, ByVal result As DialogResult)
        f.DialogResult = result
        f.Close()
    End Sub
End Module
