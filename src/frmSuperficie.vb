''' <summary>
''' Converts an area typed in txtNum, in the unit picked in cboUnits, into cm², m², ha, km², ft² and
''' acre in lbl1 to lbl6 when OK is clicked, and Button2 resets the rows and the input. Each row is
''' Val of the input times the factor from the picked unit to that row's unit, so the picked unit's
''' own row repeats the input.
''' </summary>
Public Class frmSuperficie

    ''' <summary>
    ''' Val reads only the leading number, with a dot as the decimal mark, so "2,5" gives 2 and
    ''' blank input gives 0 in every row.
    ''' </summary>
    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        ' Each case fills lbl1 to lbl6 as cm², m², ha, km², ft², acre.
        Select Case cboUnits.Text

            Case "cm²"
                lbl1.Text = Val(txtNum.Text)
                lbl2.Text = Val(txtNum.Text) * 0.0001
                lbl3.Text = Val(txtNum.Text) * 1E-8
                lbl4.Text = Val(txtNum.Text) * 1E-10
                lbl5.Text = Val(txtNum.Text) * 0.001076391
                lbl6.Text = Val(txtNum.Text) * 2.471054E-8

            Case "m²"
                lbl1.Text = Val(txtNum.Text) * 10000
                lbl2.Text = Val(txtNum.Text)
                lbl3.Text = Val(txtNum.Text) * 0.0001
                lbl4.Text = Val(txtNum.Text) * 0.000001
                lbl5.Text = Val(txtNum.Text) * 10.76391
                lbl6.Text = Val(txtNum.Text) * 0.0002471054

            Case "ha"
                ' Example: 1 ha gives 10000 m², 0.01 km² and 2.471054 acre.
                lbl1.Text = Val(txtNum.Text) * 100000000
                lbl2.Text = Val(txtNum.Text) * 10000
                lbl3.Text = Val(txtNum.Text)
                lbl4.Text = Val(txtNum.Text) * 0.01
                lbl5.Text = Val(txtNum.Text) * 107639.1
                lbl6.Text = Val(txtNum.Text) * 2.471054

            Case "km²"
                lbl1.Text = Val(txtNum.Text) * 10000000000
                lbl2.Text = Val(txtNum.Text) * 1000000
                lbl3.Text = Val(txtNum.Text) * 100
                lbl4.Text = Val(txtNum.Text)
                lbl5.Text = Val(txtNum.Text) * 10763910
                lbl6.Text = Val(txtNum.Text) * 247.1054

            Case "ft²"
                lbl1.Text = Val(txtNum.Text) * 929.0304
                lbl2.Text = Val(txtNum.Text) * 0.09290304
                lbl3.Text = Val(txtNum.Text) * 0.000009290304
                lbl4.Text = Val(txtNum.Text) * 9.290304E-8
                lbl5.Text = Val(txtNum.Text)
                lbl6.Text = Val(txtNum.Text) * 0.00002295684

            Case "acre"
                ' Every case writes the same units to the same labels in the same order, so a new
                ' unit needs a new label and a factor in every case.
                lbl1.Text = Val(txtNum.Text) * 40468560
                lbl2.Text = Val(txtNum.Text) * 4046.856
                lbl3.Text = Val(txtNum.Text) * 0.4046856
                lbl4.Text = Val(txtNum.Text) * 0.004046856
                lbl5.Text = Val(txtNum.Text) * 43560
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
        ' Clearing leaves txtNum holding a single space, which Val reads as 0 if OK is pressed
        ' before typing.
        txtNum.Text = " "
        cboUnits.Text = Nothing

    End Sub
End Class
