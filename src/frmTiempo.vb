''' <summary>
''' Converts a time typed in txtNum, in the unit picked in cboUnits, into s, min, h, día, semana and
''' año in lbl1 to lbl6 when OK is clicked, and Button2 clears everything. Each row is the input
''' times a fixed factor. The year factors treat a year as 365 days, as the año case shows with 365
''' días and 31536000 s.
''' </summary>
Public Class frmTiempo

    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        ' Each case fills lbl1 to lbl6 as s, min, h, día, semana, año.
        Select Case cboUnits.Text

            Case "s"
                lbl1.Text = Val(txtNum.Text)
                ' Downward factors are rounded reciprocals, so results drift after about seven
                ' figures: 60 s gives 60 × 0.01666667 = 1.0000002 min.
                lbl2.Text = Val(txtNum.Text) * 0.01666667
                lbl3.Text = Val(txtNum.Text) * 0.0002777778
                lbl4.Text = Val(txtNum.Text) * 0.00001157407
                lbl5.Text = Val(txtNum.Text) * 0.000001653439
                lbl6.Text = Val(txtNum.Text) * 3.170979E-8

            Case "min"
                lbl1.Text = Val(txtNum.Text) * 60
                lbl2.Text = Val(txtNum.Text)
                lbl3.Text = Val(txtNum.Text) * 0.01666667
                lbl4.Text = Val(txtNum.Text) * 0.0006944444
                lbl5.Text = Val(txtNum.Text) * 0.00009920635
                lbl6.Text = Val(txtNum.Text) * 0.000001902588

            Case "h"
                lbl1.Text = Val(txtNum.Text) * 3600
                lbl2.Text = Val(txtNum.Text) * 60
                lbl3.Text = Val(txtNum.Text)
                ' Example: 2 h gives 7200 s, 120 min and 2 × 0.04166667 = 0.08333334 días.
                lbl4.Text = Val(txtNum.Text) * 0.04166667
                lbl5.Text = Val(txtNum.Text) * 0.005952381
                lbl6.Text = Val(txtNum.Text) * 0.0001141553

            Case "día"
                lbl1.Text = Val(txtNum.Text) * 86400
                lbl2.Text = Val(txtNum.Text) * 1440
                lbl3.Text = Val(txtNum.Text) * 24
                lbl4.Text = Val(txtNum.Text)
                lbl5.Text = Val(txtNum.Text) * 0.1428571
                lbl6.Text = Val(txtNum.Text) * 0.002739726

            Case "semana"
                lbl1.Text = Val(txtNum.Text) * 604800
                lbl2.Text = Val(txtNum.Text) * 10080
                lbl3.Text = Val(txtNum.Text) * 168
                lbl4.Text = Val(txtNum.Text) * 7
                lbl5.Text = Val(txtNum.Text)
                lbl6.Text = Val(txtNum.Text) * 0.01917808

            Case "año"
                lbl1.Text = Val(txtNum.Text) * 31536000
                lbl2.Text = Val(txtNum.Text) * 525600
                lbl3.Text = Val(txtNum.Text) * 8760
                lbl4.Text = Val(txtNum.Text) * 365
                ' 52.14286 is 365 / 7 rounded, the number of weeks in one 365-day year.
                lbl5.Text = Val(txtNum.Text) * 52.14286
                lbl6.Text = Val(txtNum.Text)

        End Select

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        lbl1.Text = "--"
        lbl2.Text = "--"
        lbl3.Text = "--"
        lbl4.Text = "--"
        lbl5.Text = "--"
        lbl6.Text = "--"
        txtNum.Text = " "
        ' With the unit text cleared, OK does nothing until a unit is chosen again, since no case
        ' matches empty text.
        cboUnits.Text = Nothing

    End Sub
End Class
