''' <summary>
''' Converts a volume typed in txtNum, in the unit picked in cboUnits, into mL, L, m³, in³, ft³ and
''' gal in lbl1 to lbl6 when OK is clicked, and Button2 resets the rows and the input. Each row is
''' Val of the input times the factor from the picked unit to that row's unit, so the picked unit's
''' own row just repeats the number.
''' </summary>
Public Class frmVolumen

    ''' <summary>
    ''' The unit text must match one of the six strings below, or no row is written.
    ''' </summary>
    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        ' Each case fills lbl1 to lbl6 as mL, L, m³, in³, ft³, gal.
        Select Case cboUnits.Text

            Case "mL"
                lbl1.Text = Val(txtNum.Text)
                lbl2.Text = Val(txtNum.Text) * 0.001
                lbl3.Text = Val(txtNum.Text) * 0.000001
                lbl4.Text = Val(txtNum.Text) * 0.06102374
                lbl5.Text = Val(txtNum.Text) * 0.00003531467
                lbl6.Text = Val(txtNum.Text) * 0.0002641721

            Case "L"
                ' Example: 10 L gives 10000 mL, 0.01 m³ and 10 × 61.02374 = 610.2374 in³.
                lbl1.Text = Val(txtNum.Text) * 1000
                lbl2.Text = Val(txtNum.Text)
                lbl3.Text = Val(txtNum.Text) * 0.001
                lbl4.Text = Val(txtNum.Text) * 61.02374
                lbl5.Text = Val(txtNum.Text) * 0.03531467
                lbl6.Text = Val(txtNum.Text) * 0.2641721

            Case "m³"
                lbl1.Text = Val(txtNum.Text) * 1000000
                lbl2.Text = Val(txtNum.Text) * 1000
                lbl3.Text = Val(txtNum.Text)
                lbl4.Text = Val(txtNum.Text) * 61023.74
                lbl5.Text = Val(txtNum.Text) * 35.31467
                lbl6.Text = Val(txtNum.Text) * 264.1721

            Case "in³"
                lbl1.Text = Val(txtNum.Text) * 16.38706
                lbl2.Text = Val(txtNum.Text) * 0.01638706
                lbl3.Text = Val(txtNum.Text) * 0.00001638706
                lbl4.Text = Val(txtNum.Text)
                lbl5.Text = Val(txtNum.Text) * 0.0005787037
                lbl6.Text = Val(txtNum.Text) * 0.004329004

            Case "ft³"
                lbl1.Text = Val(txtNum.Text) * 28316.85
                lbl2.Text = Val(txtNum.Text) * 28.31685
                lbl3.Text = Val(txtNum.Text) * 0.02831685
                ' 1728 in³ per ft³ (12³) and 231 in³ per gal are exact counts, and the in³ row
                ' uses their reciprocals, 0.0005787037 and 0.004329004.
                lbl4.Text = Val(txtNum.Text) * 1728
                lbl5.Text = Val(txtNum.Text)
                lbl6.Text = Val(txtNum.Text) * 7.480519

            Case "gal"
                lbl1.Text = Val(txtNum.Text) * 3785.412
                lbl2.Text = Val(txtNum.Text) * 3.785412
                lbl3.Text = Val(txtNum.Text) * 0.003785412
                lbl4.Text = Val(txtNum.Text) * 231
                lbl5.Text = Val(txtNum.Text) * 0.1336806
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
        ' Setting the text to Nothing leaves the combo empty, so a unit must be picked again
        ' before OK converts.
        cboUnits.Text = Nothing

    End Sub
End Class
