Public Class frmTemperatura

    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        ' Each case fills lbl1 to lbl3 as °C, °F, K; the scales differ by an offset as well as a factor.
        Select Case cboUnits.Text

            Case "°C"
                lbl1.Text = Val(txtNum.Text)
                lbl2.Text = Val(txtNum.Text) * 1.8 + 32
                lbl3.Text = Val(txtNum.Text) + 273.15

            Case "°F"
                lbl1.Text = (Val(txtNum.Text) - 32) / 1.8
                lbl2.Text = Val(txtNum.Text)
                lbl3.Text = (Val(txtNum.Text) - 32) / 1.8 + 273.15

            Case "K"
                lbl1.Text = Val(txtNum.Text) - 273.15
                lbl2.Text = (Val(txtNum.Text) - 273.15) * 1.8 + 32
                lbl3.Text = Val(txtNum.Text)

        End Select

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        lbl1.Text = "--"
        lbl2.Text = "--"
        lbl3.Text = "--"
        txtNum.Text = " "
        cboUnits.Text = Nothing

    End Sub
End Class
