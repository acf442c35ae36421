Public Class frmFuerza
    ''' <summary>
    ''' Each label holds the input in one unit: the identity assignment in each case shows lbl1 is
    ''' newtons, lbl2 dynes, lbl3 kilopond, lbl4 ounce-force and lbl5 pound-force. Val reads only
    ''' the leading numeric part of the text, so non-numeric input gives 0 instead of an error.
    ''' </summary>
    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        ' Matching is on the exact combo text, so any other text, including an empty box, leaves
        ' the labels as they were.
        Select Case cboUnits.Text
            Case "Newtons(N)"
                lbl1.Text = Val(txtNum.Text)
                lbl2.Text = Val(txtNum.Text) * 10 ^ 5
                lbl3.Text = Val(txtNum.Text) * 0.10197162129779
                lbl4.Text = Val(txtNum.Text) * 3.5969431019
                lbl5.Text = Val(txtNum.Text) * 0.22480894387

            Case "Dina(D)"
                lbl1.Text = Val(txtNum.Text) * 10 ^ -5
                lbl2.Text = Val(txtNum.Text)
                lbl3.Text = Val(txtNum.Text) * 0.000001019716213
                lbl4.Text = Val(txtNum.Text) * 0.000035969431019
                lbl5.Text = Val(txtNum.Text) * 0.0000022480894387

            Case "Kilopodio(kp)"
                lbl1.Text = Val(txtNum.Text) * 9.80665
                lbl2.Text = Val(txtNum.Text) * 980665
                lbl3.Text = Val(txtNum.Text)
                lbl4.Text = Val(txtNum.Text) * 35.273962071
                lbl5.Text = Val(txtNum.Text) * 2.2046226294

            Case "Oz-Fuerza(ozf)"
                lbl1.Text = Val(txtNum.Text) * 0.27801385
                lbl2.Text = Val(txtNum.Text) * 27801.385
                lbl3.Text = Val(txtNum.Text) * 0.028349523028
                lbl4.Text = Val(txtNum.Text)
                lbl5.Text = Val(txtNum.Text) * 0.0625

            Case "Lb-Fuerza(lbf)"
                lbl1.Text = Val(txtNum.Text) * 4.4482216
                lbl2.Text = Val(txtNum.Text) * 444822.16
                lbl3.Text = Val(txtNum.Text) * 0.45359236844
                ' For example, entering 2 gives 2 * 16 = 32 ounce-force.
                lbl4.Text = Val(txtNum.Text) * 16
                lbl5.Text = Val(txtNum.Text)

        End Select
    End Sub

    ''' <summary>
    ''' Clearing the unit box means a later Ok click matches no case until a unit is chosen again.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        lbl1.Text = "--"
        lbl2.Text = "--"
        lbl3.Text = "--"
        lbl4.Text = "--"
        lbl5.Text = "--"
        txtNum.Text = " "
        cboUnits.Text = Nothing

    End Sub
End Class
