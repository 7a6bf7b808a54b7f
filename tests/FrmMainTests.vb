Public Class FrmMainTests

    Private Shared Function Display(form As ForNextLoopExample2.frmMain, n As String, s As String) As Object()
        form.Controls("txtN").Text = n
        form.Controls("txtS").Text = s
        CType(form.Controls("btnDisplay"), Button).PerformClick()
        Return CType(form.Controls("lstIValues"), ListBox).Items.Cast(Of Object)().ToArray()
    End Function

    <Fact>
    Public Sub ListsEachIterationAndASecondClickReplacesTheList()
        Using form As New ForNextLoopExample2.frmMain()
            form.Show()
            Assert.Equal(New Object() {0.0, 2.5, 5.0, 7.5, 10.0}, Display(form, "10", "2.5"))
            Assert.Equal(New Object() {0.0, 1.0}, Display(form, "1", "1"))
        End Using
    End Sub

End Class
