' The tests share the program's default forms, so they run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Ui
    ReadOnly Property Forms As Global.RS232.My.MyProject.MyForms
        Get
            Return Global.RS232.My.MyProject.Forms
        End Get
    End Property

    ' Shows the main window, as the start does, and runs the test on it; afterwards every default
    ' form is disposed, so the next test starts afresh.
    Sub WithMain(ByVal test As Action(Of Global.RS232.frm_Main))
        Try
            Forms.frm_Main.Show()
            Application.DoEvents()
            test(Forms.frm_Main)
        Finally
            Forms.frm_Main = Nothing
            Forms.frm_Settings = Nothing
            Forms.frm_Info = Nothing
        End Try
    End Sub

    ' Runs click; the modal window it opens (a message box, frm_Settings or frm_Info) is handed
    ' to answer inside the window's own loop. Returns that window's caption, Nothing if none opened.
    Function Dialog(ByVal click As Action, ByVal answer As Action(Of Form)) As String
        Dim caption As String = Nothing
        Using timer As New Timer With {.Interval = 20}
            AddHandler timer.Tick,
                Sub()
                    For Each f As Form In Application.OpenForms
                        If f.Modal AndAlso f.Visible Then
                            timer.Stop()
                            caption = f.Text
                            answer(f)
                            Exit For
                        End If
                    Next
                End Sub
            timer.Start()
            click()
        End Using
        Return caption
    End Function

    Function Answer(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = result
    End Function

    ' Lets the message loop run (Timer1, Invoke from DataReceived) until done holds, at most 5 s.
    Function Until(ByVal done As Func(Of Boolean)) As Boolean
        Dim limit As DateTime = DateTime.Now.AddSeconds(5)
        Do Until done() OrElse DateTime.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return done()
    End Function
End Module
