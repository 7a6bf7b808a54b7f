Option Strict On
Option Explicit On

Public Class frmMain

    Private Sub btnDisplay_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) Handles btnDisplay.Click
        Dim n As Double
        Dim s As Double

        ' CDbl throws on empty or non-numeric text.
        If Not IsNumeric(txtN.Text) OrElse Not IsNumeric(txtS.Text) Then
            MessageBox.Show("Enter a number for n and for s.")
            Exit Sub
        End If
        n = CDbl(txtN.Text)                            ' n is a Double
        s = CDbl(txtS.Text)                            ' s is a Double
        ' Step 0 would never pass n from 0.
        If s = 0 AndAlso n >= 0 Then
            MessageBox.Show("Enter a step s other than 0.")
            Exit Sub
        End If
        lstIValues.Items.Clear()
        ' Steps like 0.1 accumulate rounding error, so n may be skipped.
        For i As Double = 0 To n Step s
            lstIValues.Items.Add(i)
        Next i

    End Sub

End Class
