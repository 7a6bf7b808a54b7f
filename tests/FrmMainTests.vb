Public Class FrmMainTests

    Private Shared Function Display(form As ForNextLoopExample2.frmMain, n As String, s As String) As Object()
        form.Controls("txtN").Text = n
        form.Controls("txtS").Text = s
        CType(form.Controls("btnDisplay"), Button).PerformClick()
        Return CType(form.Controls("lstIValues"), ListBox).Items.Cast(Of Object)().ToArray()
    End Function

    ' Clicks as Display does, closes the message that the click shows, and asserts that one was shown.
    Private Shared Function DisplayClosingMessage(form As ForNextLoopExample2.frmMain, n As String, s As String) As Object()
        Dim closed As Integer = 0
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub(sender, e)
                                        For Each message As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToArray()
                                            message.Close()
                                            closed += 1
                                        Next
                                    End Sub
            closer.Start()
            Dim items = Display(form, n, s)
            Assert.Equal(1, closed)
            Return items
        End Using
    End Function

    <Fact>
    Public Sub ListsEachIterationAndASecondClickReplacesTheList()
        Using form As New ForNextLoopExample2.frmMain()
            form.Show()
            Assert.Equal(New Object() {0.0, 2.5, 5.0, 7.5, 10.0}, Display(form, "10", "2.5"))
            Assert.Equal(New Object() {0.0, 1.0}, Display(form, "1", "1"))
            ' A missing number, or a step of 0 that would never pass n, shows a message and keeps the list.
            Assert.Equal(New Object() {0.0, 1.0}, DisplayClosingMessage(form, "", "1"))
            Assert.Equal(New Object() {0.0, 1.0}, DisplayClosingMessage(form, "10", "0"))
        End Using
    End Sub

End Class
