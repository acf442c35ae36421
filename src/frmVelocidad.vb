''' <summary>
''' Converts a speed typed in txtNum from the unit picked in cboUnits into six units at once and can
''' reset the form. Results always land in the same labels: lbl1 m/s, lbl2 ft/s, lbl3 m/min, lbl4
''' ft/min, lbl5 km/h, lbl6 mi/h. The reset handler leaves the combo empty, so cmdOk then changes
''' nothing until a unit is chosen again.
''' </summary>
Public Class frmVelocidad

    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        ' The unit text must match a Case exactly; any other text, including an empty combo, skips
        ' every branch and leaves the labels as they were.
        Select Case cboUnits.Text
            Case "m/s"
                ' Val reads only the leading number of the text, so "12abc" gives 12 and
                ' non-numeric text gives 0; the label of the chosen unit shows that value
                ' unchanged.
                lbl1.Text = Val(txtNum.Text)
                lbl2.Text = Val(txtNum.Text) * 3.281
                lbl3.Text = Val(txtNum.Text) * 60
                lbl4.Text = Val(txtNum.Text) * 196.9
                lbl5.Text = Val(txtNum.Text) * 3.6
                lbl6.Text = Val(txtNum.Text) * 2.237
            Case "ft/s"
                lbl1.Text = Val(txtNum.Text) * 0.3048
                lbl2.Text = Val(txtNum.Text)
                lbl3.Text = Val(txtNum.Text) * 18.29
                lbl4.Text = Val(txtNum.Text) * 60.0
                lbl5.Text = Val(txtNum.Text) * 1.097
                lbl6.Text = Val(txtNum.Text) * 0.6818
            Case "ft/min"
                lbl1.Text = Val(txtNum.Text) * 0.00508
                lbl2.Text = Val(txtNum.Text) * 0.01667
                lbl3.Text = Val(txtNum.Text) * 0.3048
                lbl4.Text = Val(txtNum.Text)
                lbl5.Text = Val(txtNum.Text) * 0.01829
                lbl6.Text = Val(txtNum.Text) * 0.01136
            Case "m/min"
                lbl1.Text = Val(txtNum.Text) * 0.01667
                lbl2.Text = Val(txtNum.Text) * 0.05468
                lbl3.Text = Val(txtNum.Text)
                lbl4.Text = Val(txtNum.Text) * 3.281
                lbl5.Text = Val(txtNum.Text) * 0.06
                lbl6.Text = Val(txtNum.Text) * 0.03728
            Case "km/h"
                ' For 100 km/h this gives 27.78 m/s here and 62.14 mi/h in lbl6.
                lbl1.Text = Val(txtNum.Text) * 0.2778
                lbl2.Text = Val(txtNum.Text) * 0.9113
                lbl3.Text = Val(txtNum.Text) * 16.67
                lbl4.Text = Val(txtNum.Text) * 54.68
                lbl5.Text = Val(txtNum.Text)
                lbl6.Text = Val(txtNum.Text) * 0.6214
            Case "mi/h"
                lbl1.Text = Val(txtNum.Text) * 0.447
                lbl2.Text = Val(txtNum.Text) * 1.467
                lbl3.Text = Val(txtNum.Text) * 26.82
                lbl4.Text = Val(txtNum.Text) * 88.0
                lbl5.Text = Val(txtNum.Text) * 1.609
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
        ' A single space converts to 0 through Val if cmdOk is pressed next.
        txtNum.Text = " "
        cboUnits.Text = Nothing

    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click

    End Sub
End Class
