''' <summary>
''' Converts a number typed into txtNum, in the unit chosen in cboUnits, into six mass units and
''' shows them in lbl1 to lbl6. From each case writing the input unchanged into its own label, these
''' hold mg, g, kg, ton, oz and lb in that order. Button2 resets the labels and inputs.
''' </summary>
Public Class frmMasa

    ''' <summary>
    ''' The text is read with Val, so input that does not start with a number converts as 0. A unit
    ''' text that matches no case leaves every label unchanged.
    ''' </summary>
    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        Select Case cboUnits.Text

            Case "mg"
                lbl1.Text = Val(txtNum.Text)
                ' The metric steps are powers of 1000, and ^ yields a Double: 5 mg times 1000 ^ -1
                ' gives 0.005 g, and times 1000 ^ -2 gives 0.000005 kg.
                lbl2.Text = Val(txtNum.Text) * 1000 ^ -1
                lbl3.Text = Val(txtNum.Text) * 1000 ^ -2
                lbl4.Text = Val(txtNum.Text) * 1000 ^ -3
                ' The ounce and pound factors are rounded constants, so the results are
                ' approximate: 1000 mg gives 0.03527 oz and 0.002205 lb.
                lbl5.Text = Val(txtNum.Text) * 0.00003527
                lbl6.Text = Val(txtNum.Text) * 0.000002205

            Case "g"
                lbl1.Text = Val(txtNum.Text) * 1000
                lbl2.Text = Val(txtNum.Text)
                lbl3.Text = Val(txtNum.Text) * 1000 ^ -1
                lbl4.Text = Val(txtNum.Text) * 1000 ^ -2
                lbl5.Text = Val(txtNum.Text) * 0.03527
                lbl6.Text = Val(txtNum.Text) * 0.002205

            Case "kg"
                lbl1.Text = Val(txtNum.Text) * 1000 ^ 2
                lbl2.Text = Val(txtNum.Text) * 1000
                lbl3.Text = Val(txtNum.Text)
                lbl4.Text = Val(txtNum.Text) * 1000 ^ -1
                lbl5.Text = Val(txtNum.Text) * 35.27
                lbl6.Text = Val(txtNum.Text) * 2.205

            Case "ton"
                lbl1.Text = Val(txtNum.Text) * 1000 ^ 3
                lbl2.Text = Val(txtNum.Text) * 1000 ^ 2
                lbl3.Text = Val(txtNum.Text) * 1000
                lbl4.Text = Val(txtNum.Text)
                lbl5.Text = Val(txtNum.Text) * 35270
                lbl6.Text = Val(txtNum.Text) * 2205

            Case "oz"
                ' For example, 2 oz gives 56700 mg here and 0.125 lb further down.
                lbl1.Text = Val(txtNum.Text) * 28350
                lbl2.Text = Val(txtNum.Text) * 28.35
                lbl3.Text = Val(txtNum.Text) * 0.02835
                lbl4.Text = Val(txtNum.Text) * 0.00002835
                lbl5.Text = Val(txtNum.Text)
                lbl6.Text = Val(txtNum.Text) * 0.0625

            Case "lb"
                lbl1.Text = Val(txtNum.Text) * 453600
                lbl2.Text = Val(txtNum.Text) * 453.6
                lbl3.Text = Val(txtNum.Text) * 0.4536
                lbl4.Text = Val(txtNum.Text) * 0.0004536
                lbl5.Text = Val(txtNum.Text) * 16
                lbl6.Text = Val(txtNum.Text)

        End Select

    End Sub

    ''' <summary>
    ''' This puts the "--" placeholders back. txtNum is set to a single space, which Val reads as 0
    ''' if OK is pressed again.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        lbl1.Text = ("--")
        lbl2.Text = ("--")
        lbl3.Text = ("--")
        lbl4.Text = ("--")
        lbl5.Text = ("--")
        lbl6.Text = ("--")

        txtNum.Text = (" ")
        cboUnits.Text = Nothing

    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click

    End Sub
End Class
