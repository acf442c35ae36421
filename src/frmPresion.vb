''' <summary>
''' Converts a pressure typed into txtNum, in the unit picked in cboUnits, into six units shown in
''' lbl1 to lbl6: atm, Pa, hPa, kPa, MPa and bar, in that order. cmdOk does the conversion and
''' Button2 resets the form to its blank state.
''' </summary>
Public Class frmPresion

    ''' <summary>
    ''' Val reads only the leading numeric part of the text and gives 0 when there is none, so blank
    ''' or non-numeric input shows zeros. If cboUnits holds text that matches no case, every label
    ''' keeps its old value.
    ''' </summary>
    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        Select Case cboUnits.Text
            ' Each case multiplies the input by one fixed factor per target unit, and the label
            ' for the source unit shows the plain value. For example, 2 atm gives lbl2 = 2 *
            ' 101325 = 202650.
            Case Is = "atm"
                lbl1.Text = Val(txtNum.Text)
                lbl2.Text = Val(txtNum.Text) * (101325)
                lbl3.Text = Val(txtNum.Text) * (1013.25)
                lbl4.Text = Val(txtNum.Text) * (101.325)
                lbl5.Text = Val(txtNum.Text) * (0.101325)
                lbl6.Text = Val(txtNum.Text) * (1.01325)

            Case Is = "Pa"
                lbl1.Text = Val(txtNum.Text) * (0.00000987)
                lbl2.Text = Val(txtNum.Text)
                lbl3.Text = Val(txtNum.Text) * (0.01)
                lbl4.Text = Val(txtNum.Text) * (0.001)
                lbl5.Text = Val(txtNum.Text) * (0.000001)
                lbl6.Text = Val(txtNum.Text) * (0.00001)

            Case Is = "hPa (mbar)"
                lbl1.Text = Val(txtNum.Text) * (0.000987)
                lbl2.Text = Val(txtNum.Text) * (100)
                lbl3.Text = Val(txtNum.Text)
                lbl4.Text = Val(txtNum.Text) * (0.1)
                lbl5.Text = Val(txtNum.Text) * (0.0001)
                lbl6.Text = Val(txtNum.Text) * (0.001)

            Case Is = "kPa"
                lbl1.Text = Val(txtNum.Text) * (0.009869)
                lbl2.Text = Val(txtNum.Text) * (1000)
                lbl3.Text = Val(txtNum.Text) * (10)
                lbl4.Text = Val(txtNum.Text)
                lbl5.Text = Val(txtNum.Text) * (0.001)
                lbl6.Text = Val(txtNum.Text) * (0.01)

            Case Is = "MPa"
                lbl1.Text = Val(txtNum.Text) * (9.869233)
                lbl2.Text = Val(txtNum.Text) * (1000000)
                lbl3.Text = Val(txtNum.Text) * (10000)
                lbl4.Text = Val(txtNum.Text) * (1000)
                lbl5.Text = Val(txtNum.Text)
                lbl6.Text = Val(txtNum.Text) * (10)

            Case Is = "bar"
                lbl1.Text = Val(txtNum.Text) * (0.986923)
                lbl2.Text = Val(txtNum.Text) * (100000)
                lbl3.Text = Val(txtNum.Text) * (1000)
                lbl4.Text = Val(txtNum.Text) * (100)
                lbl5.Text = Val(txtNum.Text) * (0.1)
                lbl6.Text = Val(txtNum.Text)
        End Select
    End Sub

    ''' <summary>
    ''' Puts the "--" placeholders back and clears the unit choice. txtNum is set to a single space,
    ''' which Val reads as 0.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        lbl1.Text = "--"
        lbl2.Text = "--"
        lbl3.Text = "--"
        lbl4.Text = "--"
        lbl5.Text = "--"
        lbl6.Text = "--"
        txtNum.Text = " "
        cboUnits.Text = Nothing
    End Sub

End Class
