''' <summary>
''' Runs the program's code as its windows run it: on a UI thread of its own (so the default form
''' instances are new for each test), with a timer that answers every modal window that opens
''' meanwhile. Message boxes are closed and their captions kept; other windows go to answer.
''' </summary>
Friend Module Ui

    Friend ReadOnly MessageBoxes As New List(Of String)

    Friend Sub Run(body As Action, Optional answer As Action(Of Form) = Nothing)
        Dim Failure As Exception = Nothing
        MessageBoxes.Clear()
        Dim UiThread As New Threading.Thread(
            Sub()
                Dim Answered As New HashSet(Of Form)
                Dim Answerer As New Timer With {.Interval = 50}
                AddHandler Answerer.Tick,
                    Sub()
                        For Each Opened In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso Answered.Add(f)).ToList()
                            ' Answered later from the message loop, so that the timer is free for
                            ' the windows that the answer opens in turn.
                            Opened.BeginInvoke(New MethodInvoker(
                                Sub()
                                    Try
                                        If Opened.GetType().Name = "MessageBoxForm" Then
                                            MessageBoxes.Add(Opened.Text)
                                            Opened.Close()
                                        Else
                                            answer(Opened)
                                        End If
                                    Catch ex As Exception
                                        Failure = ex
                                        Opened.Close()
                                    End Try
                                End Sub))
                        Next
                    End Sub
                Answerer.Start()
                Try
                    body()
                Catch ex As Exception
                    Failure = ex
                Finally
                    Answerer.Dispose()
                    For Each LeftOpen In Application.OpenForms.Cast(Of Form).ToList()
                        LeftOpen.Dispose()
                    Next
                End Try
            End Sub)
        UiThread.SetApartmentState(Threading.ApartmentState.STA)
        UiThread.Start()
        UiThread.Join()
        If Failure IsNot Nothing Then Throw New Exception("Failed on the UI thread", Failure)
    End Sub

    ''' <summary>
    ''' Answers a file dialog as a user does: types the file name and presses Open or Save.
    ''' </summary>
    Friend Sub ChooseFile(dialog As Form, fileName As String)
        dialog.Controls.OfType(Of ComboBox).First(Function(Box) Box.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
        dialog.Controls.OfType(Of Button).First(Function(Button) Button.Text = "Open" OrElse Button.Text = "Save").PerformClick()
    End Sub
End Module
