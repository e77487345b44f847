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
    ''' UI thread, which clicks or closes it. Returns the texts of the message boxes seen.
    ''' </summary>
    Function Answering(ByVal answer As Action(Of Form), ByVal stepToRun As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim handled As New HashSet(Of Form)
        Dim ticker As New Timer With {.Interval = 100}
        AddHandler ticker.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If f.Modal AndAlso f.Visible AndAlso Not handled.Contains(f) Then
                                            handled.Add(f)
                                            If IsMessageBox(f) Then seen.Add(MessageText(f))
                                            answer(f)
                                        End If
                                    Next
                                End Sub
        ticker.Start()
        Try
            stepToRun()
            Application.DoEvents()
        Finally
            ticker.Stop()
            ticker.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>Runs the step, pressing the given button on every message box (OK for the others).</summary>
    Function Messages(ByVal stepToRun As Action, Optional ByVal button As DialogResult = DialogResult.OK) As List(Of String)
        Return Answering(Sub(f) Reply(f, button), stepToRun)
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
