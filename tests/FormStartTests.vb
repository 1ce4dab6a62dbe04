Imports System.Linq

Public Class FormStartTests
    Inherits InResourceFolder

    ''' <summary>
    ''' Runs the program's own entry point. Each timer tick takes the next step; Mono's timer does
    ''' not tick while its handler runs, so the modal FormChangeWarning is opened after the tick.
    ''' </summary>
    <Fact>
    Public Sub StartOpensEachEditorAndClosingItEnds()
        OnUiThread(
            Sub()
                Dim seen As New List(Of String)
                Dim stepNumber = 0
                Dim modal = False
                ' The entry point blocks inside its message loop, so this timer on the same thread
                ' drives every step and records which forms are visible at each tick.
                Dim timer As New Timer With {.Interval = 100}
                AddHandler timer.Tick,
                    Sub()
                        ' Only visible forms are counted, so a hidden FormStart is left out while
                        ' an editor is open.
                        Dim shown = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToList()
                        Dim start = shown.OfType(Of FormStart)().FirstOrDefault()
                        stepNumber += 1
                        seen.Add(String.Join(",", shown.Select(Function(f) f.Name)))
                        ' Steps: open and save FormDest, open and save FormBroadcast, open
                        ' FormChangeWarning, record whether it is modal and close it, then close
                        ' FormStart.
                        Select Case stepNumber
                            Case 1 : Click(start, "Button1")
                            Case 2 : Click(shown.OfType(Of FormDest)().First(), "Button4")
                            Case 3 : Click(start, "Button2")
                            Case 4 : Click(shown.OfType(Of FormBroadcast)().First(), "Button4")
                            Case 5 : start.BeginInvoke(New MethodInvoker(Sub() Click(start, "Button3")))
                            Case 6
                                Dim warning = shown.OfType(Of FormChangeWarning)().First()
                                modal = warning.Modal
                                warning.Close()
                            ' The expected list has seven entries, so the program must end when
                            ' step 7 closes FormStart; step 8 only stops a run that did not end.
                            Case 7 : start.Close()
                            Case 8 : timer.Stop() : Application.ExitThread()
                        End Select
                    End Sub
                timer.Start()

                GetType(FormStart).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})

                timer.Dispose()
                Assert.Equal({"FormStart", "FormDest", "FormStart", "FormBroadcast", "FormStart", "FormStart,FormChangeWarning", "FormStart"}, seen)
                Assert.True(modal)
                ' Saving FormDest with empty fields in step 2 still writes dest.txt.
                Assert.True(File.Exists("Resource/dest.txt"))
            End Sub)
    End Sub
End Class
