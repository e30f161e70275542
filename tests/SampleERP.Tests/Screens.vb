' Forms driven from tests in parallel crash the Mono test host.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's screens as a user would. The program opens them modally, so a timer, which
''' ticks inside every modal loop, answers each screen in turn.
''' </summary>
Friend Module Screens

    Friend Class ScreenAnswer
        Friend FormType As Type
        Friend Act As Action(Of Form)
    End Class

    ''' <summary>Answers the next open screen of type T.</summary>
    Friend Function Answer(Of T As Form)(act As Action(Of T)) As ScreenAnswer
        Return New ScreenAnswer With {.FormType = GetType(T), .Act = Sub(f) act(DirectCast(f, T))}
    End Function

    ''' <summary>Notes the message dialog's type and messages, runs whileShown, then presses OK.</summary>
    Friend Function Message(shown As List(Of String), Optional whileShown As Action = Nothing) As ScreenAnswer
        Return Answer(Of frmMesssage)(Sub(m)
                                          shown.Add(m.lblMsgTypeData.Text & ": " & String.Join(" | ", m.lstMessages.Items.Cast(Of String)))
                                          whileShown?.Invoke()
                                          m.btnOK.PerformClick()
                                      End Sub)
    End Function

    ''' <summary>Types a contact into the contacts screen and presses Add.</summary>
    Friend Sub AddContact(f As frmContacts, name As String, email As String, mobile As String)
        f.txtName.Text = name
        f.txtEmail.Text = email
        f.txtMobile.Text = mobile
        f.btnAdd.PerformClick()
    End Sub

    ''' <summary>The main window, loaded, over an empty shared customer list.</summary>
    Friend Function StartMain() As frmMain
        g_Customers.Clear()
        Dim main As New frmMain
        main.Show()
        Return main
    End Function

    Friend Function Customer(name As String) As clsCustomer
        Return g_Customers.Cast(Of clsCustomer).Single(Function(c) c.CustomerName = name)
    End Function

    ''' <summary>
    ''' Runs start, which opens a modal screen, and gives the answers to the screens that open, in
    ''' order. A failed or missing answer, or a screen left waiting, fails the test.
    ''' </summary>
    Friend Sub Drive(start As Action, ParamArray answers() As ScreenAnswer)
        Dim pending As New Queue(Of ScreenAnswer)(answers)
        Dim before = Application.OpenForms.Cast(Of Form).ToList()
        Dim deadline = Date.Now.AddSeconds(30)
        Dim last As Form = Nothing, queued As Boolean, failure As Exception = Nothing, timedOut As Boolean
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    If failure IsNot Nothing OrElse Date.Now > deadline Then
                        timedOut = failure Is Nothing
                        For Each f In Application.OpenForms.Cast(Of Form).Except(before).Reverse().ToList()
                            f.Close()
                        Next
                        Return
                    End If
                    If queued OrElse pending.Count = 0 Then Return
                    Dim target = Application.OpenForms.Cast(Of Form).LastOrDefault(
                        Function(f) f.GetType() Is pending.Peek().FormType AndAlso f.Visible AndAlso f IsNot last)
                    If target Is Nothing Then Return
                    Dim answer = pending.Dequeue()
                    last = target
                    queued = True
                    ' Posted, so that the answer runs outside this tick and the timer goes on ticking
                    ' in the screens that the answer opens.
                    target.BeginInvoke(New Action(Sub()
                                                      queued = False
                                                      Try
                                                          answer.Act(target)
                                                      Catch ex As Exception
                                                          failure = ex
                                                      End Try
                                                  End Sub))
                End Sub
            timer.Start()
            start()
        End Using
        If failure IsNot Nothing Then Throw New Exception("A screen's answer failed: " & failure.Message, failure)
        Assert.False(timedOut, "A screen was left waiting")
        Assert.True(pending.Count = 0, "No screen opened for the answer to " & pending.FirstOrDefault()?.FormType.Name)
    End Sub

End Module
