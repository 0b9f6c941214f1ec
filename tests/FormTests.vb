Option Strict On
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives each form as its program does: types the two numbers, clicks 剰余計算, reads the answer.
Public Class FormTests

    ''' <summary>
    ''' Controls("name") looks only at the form's direct children, so each named control must sit
    ''' directly on the form; the click runs its handler synchronously, so txtAns already holds the
    ''' result when read.
    ''' </summary>
    Private Shared Function Calc(form As Form, num1 As String, num2 As String) As String
        form.Show()
        form.Controls("txtNum1").Text = num1
        form.Controls("txtNum2").Text = num2
        DirectCast(form.Controls("cmdCalc"), Button).PerformClick()
        Return form.Controls("txtAns").Text
    End Function

    ' Clicks the button; a timer hands the modal window that the click opens to handle, then
    ' closes it, so that no test waits on a window.
    Private Shared Sub ClickModal(button As Button, handle As Action(Of Form))
        Dim failure As Exception = Nothing
        ' Tick runs on the UI thread, and PerformClick returns only once the modal window closes,
        ' so the ticks are handled by that window's own message loop.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    ' Any open form other than the button's own is taken as the modal, which holds
                    ' only while no other test's form is open; test parallelization is off for the
                    ' assembly.
                    For Each modal As Form In Application.OpenForms
                        If modal IsNot button.FindForm() Then
                            ' Stopping first keeps later ticks from handling the same window again
                            ' while handle runs.
                            timer.Stop()
                            Try
                                handle(modal)
                            Catch ex As Exception
                                ' Kept rather than thrown inside Tick, where it would reach the
                                ' message loop instead of the test; the window still closes so the
                                ' click can return.
                                failure = ex
                            End Try
                            modal.Close()
                            Exit For
                        End If
                    Next
                End Sub
            timer.Start()
            button.PerformClick()
        End Using
        ' Rethrown after PerformClick returns, so an assertion failed inside handle fails the
        ' calling test.
        If failure IsNot Nothing Then Throw failure
    End Sub

    ' Types numbers that the form refuses, clicks 剰余計算 and returns the caption of the message box.
    Private Shared Function MessageCaption(form As Form, num1 As String, num2 As String) As String
        Dim caption As String = Nothing
        form.Controls("txtNum1").Text = num1
        form.Controls("txtNum2").Text = num2
        ClickModal(DirectCast(form.Controls("cmdCalc"), Button), Sub(box) caption = box.Text)
        Return caption
    End Function

    <Fact>
    Public Sub Samp051_GivesRemainder_EmptiesAnswerUnlessNumbersWithDividendNonNegativeAndDivisorPositive()
        Using form As New Samp05_1.frmSamp0501
            Assert.Equal("2", Calc(form, "17", "5"))
            Assert.Equal("3", Calc(form, "3", "5"))
            ' Non-numeric input and a zero divisor both leave txtAns empty, with no message box.
            Assert.Equal("", Calc(form, "abc", "5"))
            Assert.Equal("", Calc(form, "10", "0"))
        End Using
    End Sub

    <Fact>
    Public Sub Samp053_GivesRemainder_ZeroDivisorShowsMessageAndKeepsAnswer()
        Using form As New Samp05_3.frmSamp0503
            Assert.Equal("2", Calc(form, "17", "5"))
            Assert.Equal("3", Calc(form, "3", "5"))
            Assert.Equal(form.Text, MessageCaption(form, "10", "0"))
            ' The refused click leaves the answer from 3 mod 5 in place.
            Assert.Equal("3", form.Controls("txtAns").Text)
        End Using
    End Sub

    <Fact>
    Public Sub SampExcp_GivesRemainder_ZeroDivisorShowsMessageAndKeepsAnswer()
        Using form As New SampExcp.frmSampExcp
            Assert.Equal("2", Calc(form, "17", "5"))
            Assert.Equal(form.Text, MessageCaption(form, "10", "0"))
            Assert.Equal("2", form.Controls("txtAns").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Samp058_OpensSamp0507AsDialog_WhichGivesRemainderThroughClsSamp0505()
        Using form As New Samp05_8.frmSamp0508
            form.Show()
            Dim answer As String = Nothing
            ClickModal(DirectCast(form.Controls("cmdDisp"), Button),
                       Sub(dialog)
                           Assert.IsType(Of Samp05_7.frmSamp0507)(dialog)
                           Assert.True(dialog.Modal)
                           ' Calc runs while the dialog is still open, because ClickModal closes
                           ' it only after this handler returns.
                           answer = Calc(dialog, "17", "5")
                       End Sub)
            Assert.Equal("2", answer)
        End Using
    End Sub

    <Fact>
    Public Sub Samp0507_SmallerDividendIsAnswer_NegativeDividendShowsMessageAndKeepsAnswer()
        Using form As New Samp05_7.frmSamp0507
            Assert.Equal("3", Calc(form, "3", "5"))
            ' A dividend of -1 is refused with a message box titled like the form, and the earlier
            ' answer 3 stays.
            Assert.Equal(form.Text, MessageCaption(form, "-1", "5"))
            Assert.Equal("3", form.Controls("txtAns").Text)
        End Using
    End Sub

End Class
