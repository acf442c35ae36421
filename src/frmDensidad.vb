''' <summary>
''' Converts a density typed in txtNum, in the unit picked in cboUnits, into five units shown in
''' lbl1 to lbl5 when OK is clicked, and resets the window when Button2 is clicked. Each label gets
''' Val of the input times the factor from the picked unit to that label's unit, so the picked
''' unit's own row just repeats the number.
''' </summary>
Public Class frmDensidad

    ''' <summary>
    ''' There is no Case Else, so unit text outside the five cases leaves every label as it was. Val
    ''' reads the leading number and gives 0 for blank or non-numeric text.
    ''' </summary>
    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        ' Each case fills lbl1 to lbl5 as kg/m³, g/cm³, lb/ft³, lb/in³, lb/gal.
        Select Case cboUnits.Text

            Case "kg/m³"
                lbl1.Text = Val(txtNum.Text)
                ' Example: 1000 kg/m³ gives 1000 × 0.001 = 1 g/cm³.
                lbl2.Text = Val(txtNum.Text) * 0.001
                lbl3.Text = Val(txtNum.Text) * 0.06242797
                lbl4.Text = Val(txtNum.Text) * 0.0000361273
                lbl5.Text = Val(txtNum.Text) * 0.008345406

            Case "g/cm³"
                lbl1.Text = Val(txtNum.Text) * 1000
                lbl2.Text = Val(txtNum.Text)
                lbl3.Text = Val(txtNum.Text) * 62.42797
                lbl4.Text = Val(txtNum.Text) * 0.0361273
                lbl5.Text = Val(txtNum.Text) * 8.345406

            Case "lb/ft³"
                lbl1.Text = Val(txtNum.Text) * 16.01846
                lbl2.Text = Val(txtNum.Text) * 0.01601846
                lbl3.Text = Val(txtNum.Text)
                lbl4.Text = Val(txtNum.Text) * 0.0005787037
                lbl5.Text = Val(txtNum.Text) * 0.1336806

            Case "lb/in³"
                lbl1.Text = Val(txtNum.Text) * 27679.9
                lbl2.Text = Val(txtNum.Text) * 27.6799
                lbl3.Text = Val(txtNum.Text) * 1728
                lbl4.Text = Val(txtNum.Text)
                lbl5.Text = Val(txtNum.Text) * 231

            Case "lb/gal"
                lbl1.Text = Val(txtNum.Text) * 119.8264
                lbl2.Text = Val(txtNum.Text) * 0.1198264
                lbl3.Text = Val(txtNum.Text) * 7.480519
                lbl4.Text = Val(txtNum.Text) * 0.004329004
                lbl5.Text = Val(txtNum.Text)

        End Select

    End Sub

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
