''' <summary>
''' Converts an amount of work or energy typed in txtNum, in the unit picked in cboUnits, into J,
''' erg, kpm, cal, kWh and ft·lbf in lbl1 to lbl6 when OK is clicked, and Button2 resets the rows
''' and the input. Each row is Val of the input times the factor from the picked unit to that row's
''' unit, and the picked unit's own row repeats the input.
''' </summary>
Public Class frmTrabajo

    ''' <summary>
    ''' There is no Case Else, so unknown or empty unit text leaves lbl1 to lbl6 untouched.
    ''' </summary>
    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        ' Each case fills lbl1 to lbl6 as J, erg, kpm, cal, kWh, ft·lbf.
        Select Case cboUnits.Text

            Case "J"
                lbl1.Text = Val(txtNum.Text)
                ' Example: 10 J gives 10 × 10000000 = 100000000 erg and 10 × 0.2388459 = 2.388459
                ' cal.
                lbl2.Text = Val(txtNum.Text) * 10000000
                lbl3.Text = Val(txtNum.Text) * 0.1019716
                lbl4.Text = Val(txtNum.Text) * 0.2388459
                lbl5.Text = Val(txtNum.Text) * 0.0000002777778
                lbl6.Text = Val(txtNum.Text) * 0.7375621

            Case "erg"
                lbl1.Text = Val(txtNum.Text) * 0.0000001
                lbl2.Text = Val(txtNum.Text)
                lbl3.Text = Val(txtNum.Text) * 1.019716E-8
                lbl4.Text = Val(txtNum.Text) * 2.388459E-8
                lbl5.Text = Val(txtNum.Text) * 2.777778E-14
                lbl6.Text = Val(txtNum.Text) * 7.375621E-8

            Case "kpm"
                ' In the kpm row, 1 kpm is 9.80665 J and the other entries follow from it, e.g.
                ' 9.80665 × 0.2388459 ≈ 2.342278 cal.
                lbl1.Text = Val(txtNum.Text) * 9.80665
                lbl2.Text = Val(txtNum.Text) * 98066500
                lbl3.Text = Val(txtNum.Text)
                lbl4.Text = Val(txtNum.Text) * 2.342278
                lbl5.Text = Val(txtNum.Text) * 0.000002724069
                lbl6.Text = Val(txtNum.Text) * 7.233014

            Case "cal"
                lbl1.Text = Val(txtNum.Text) * 4.1868
                lbl2.Text = Val(txtNum.Text) * 41868000
                lbl3.Text = Val(txtNum.Text) * 0.4269348
                lbl4.Text = Val(txtNum.Text)
                lbl5.Text = Val(txtNum.Text) * 0.000001163
                lbl6.Text = Val(txtNum.Text) * 3.088025

            Case "kWh"
                lbl1.Text = Val(txtNum.Text) * 3600000
                ' Each kWh factor is 3600000 times the J-row factor for the same unit, e.g.
                ' 3600000 × 0.2388459 ≈ 859845.2 cal.
                lbl2.Text = Val(txtNum.Text) * 36000000000000
                lbl3.Text = Val(txtNum.Text) * 367097.8
                lbl4.Text = Val(txtNum.Text) * 859845.2
                lbl5.Text = Val(txtNum.Text)
                lbl6.Text = Val(txtNum.Text) * 2655224

            Case "ft·lbf"
                lbl1.Text = Val(txtNum.Text) * 1.355818
                lbl2.Text = Val(txtNum.Text) * 13558180
                lbl3.Text = Val(txtNum.Text) * 0.138255
                lbl4.Text = Val(txtNum.Text) * 0.3238316
                lbl5.Text = Val(txtNum.Text) * 0.0000003766161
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
        cboUnits.Text = Nothing

    End Sub
End Class
