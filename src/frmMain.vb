Option Strict On
Option Explicit On

Public Class frmMain

    Private Sub btnDisplay_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) Handles btnDisplay.Click
        Dim n As Double
        Dim s As Double

        ' CDbl throws on empty or non-numeric text.
        n = CDbl(txtN.Text)                            ' n is a Double
        s = CDbl(txtS.Text)                            ' s is a Double
        lstIValues.Items.Clear()
        ' Step 0 loops forever; steps like 0.1 accumulate rounding error, so n may be skipped.
        For i As Double = 0 To n Step s
            lstIValues.Items.Add(i)
        Next i

    End Sub

End Class
