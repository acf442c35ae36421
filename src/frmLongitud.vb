''' <summary>
''' Converts a length typed in txtNum from the unit picked in cboUnits into nine units, writing each
''' result to one of lbl1 to lbl9 in the order mm, cm, dm, m, km, in, ft, yd, mi. The OK handler
''' reads the input and fills the labels, and the Button2 handler puts the labels, the input box and
''' the unit box back to a blank state.
''' </summary>
Public Class frmLongitud

    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click

        ' The unit is matched by its displayed text, so a unit text equal to none of the nine
        ' cases leaves every label as it was.
        Select Case cboUnits.Text

            Case "mm"

                ' Val reads only the leading numeric part of the text and returns 0 when there is
                ' none, so input like "abc" writes 0 to every label. Each case copies the input
                ' unchanged into the label for its own unit.
                lbl1.Text = Val(txtNum.Text)
                lbl2.Text = Val(txtNum.Text) * 0.1
                lbl3.Text = Val(txtNum.Text) * 0.01
                lbl4.Text = Val(txtNum.Text) * 0.001
                ' The factor is given to several significant digits, for example 5 mm times
                ' 0.03937 gives 0.19685 in lbl6.
                lbl5.Text = Val(txtNum.Text) * 0.000001
                lbl6.Text = Val(txtNum.Text) * 0.03937
                lbl7.Text = Val(txtNum.Text) * 0.003281
                lbl8.Text = Val(txtNum.Text) * 0.001094
                lbl9.Text = Val(txtNum.Text) * 0.0000006214

            Case "cm"

                lbl1.Text = Val(txtNum.Text) * 10
                lbl2.Text = Val(txtNum.Text)
                lbl3.Text = Val(txtNum.Text) * 0.1
                lbl4.Text = Val(txtNum.Text) * 0.01
                lbl5.Text = Val(txtNum.Text) * 0.00001
                lbl6.Text = Val(txtNum.Text) * 0.3937
                lbl7.Text = Val(txtNum.Text) * 0.03281
                lbl8.Text = Val(txtNum.Text) * 0.01094
                lbl9.Text = Val(txtNum.Text) * 0.000006214


            Case "dm"

                lbl1.Text = Val(txtNum.Text) * 100
                lbl2.Text = Val(txtNum.Text) * 10
                lbl3.Text = Val(txtNum.Text)
                lbl4.Text = Val(txtNum.Text) * 0.1
                lbl5.Text = Val(txtNum.Text) * 0.0001
                lbl6.Text = Val(txtNum.Text) * 3.937
                lbl7.Text = Val(txtNum.Text) * 0.3281
                lbl8.Text = Val(txtNum.Text) * 0.1094
                lbl9.Text = Val(txtNum.Text) * 0.00006214

            Case "m"

                lbl1.Text = Val(txtNum.Text) * 1000
                lbl2.Text = Val(txtNum.Text) * 100
                lbl3.Text = Val(txtNum.Text) * 10
                lbl4.Text = Val(txtNum.Text)
                lbl5.Text = Val(txtNum.Text) * 0.001
                lbl6.Text = Val(txtNum.Text) * 39.37
                lbl7.Text = Val(txtNum.Text) * 3.281
                lbl8.Text = Val(txtNum.Text) * 1.094
                lbl9.Text = Val(txtNum.Text) * 0.0006214

            Case "km"

                ' Worked case: entering 2 km gives 2000000 in lbl1 and 2 times 39370, which is
                ' 78740, in lbl6.
                lbl1.Text = Val(txtNum.Text) * 1000000
                lbl2.Text = Val(txtNum.Text) * 100000
                lbl3.Text = Val(txtNum.Text) * 10000
                lbl4.Text = Val(txtNum.Text) * 1000
                lbl5.Text = Val(txtNum.Text)
                lbl6.Text = Val(txtNum.Text) * 39370
                lbl7.Text = Val(txtNum.Text) * 3281
                lbl8.Text = Val(txtNum.Text) * 1094
                lbl9.Text = Val(txtNum.Text) * 0.6214

            Case "in"
                lbl1.Text = Val(txtNum.Text) * 25.4
                lbl2.Text = Val(txtNum.Text) * 2.54
                lbl3.Text = Val(txtNum.Text) * 0.254
                lbl4.Text = Val(txtNum.Text) * 0.0254
                lbl5.Text = Val(txtNum.Text) * 0.0000254
                lbl6.Text = Val(txtNum.Text)
                ' These factors are rounded, so 12 in gives 0.99996 in lbl7 rather than exactly 1.
                lbl7.Text = Val(txtNum.Text) * 0.08333
                lbl8.Text = Val(txtNum.Text) * 0.02778
                lbl9.Text = Val(txtNum.Text) * 0.00001578
            Case "ft"
                lbl1.Text = Val(txtNum.Text) * 304.8
                lbl2.Text = Val(txtNum.Text) * 30.48
                lbl3.Text = Val(txtNum.Text) * 3.048
                lbl4.Text = Val(txtNum.Text) * 0.3048
                lbl5.Text = Val(txtNum.Text) * 0.0003048
                lbl6.Text = Val(txtNum.Text) * 12
                lbl7.Text = Val(txtNum.Text)
                lbl8.Text = Val(txtNum.Text) * 0.3333
                lbl9.Text = Val(txtNum.Text) * 0.0001894
            Case "yd"
                lbl1.Text = Val(txtNum.Text) * 914.4
                lbl2.Text = Val(txtNum.Text) * 91.44
                lbl3.Text = Val(txtNum.Text) * 9.144
                lbl4.Text = Val(txtNum.Text) * 0.9144
                lbl5.Text = Val(txtNum.Text) * 0.0009144
                lbl6.Text = Val(txtNum.Text) * 36
                lbl7.Text = Val(txtNum.Text) * 3
                lbl8.Text = Val(txtNum.Text)
                lbl9.Text = Val(txtNum.Text) * 0.0005682
            Case "mi"
                ' The metric factors here are built on 1609 m per mile, so 1 mi shows 1609000 in
                ' lbl1 while the imperial labels get exact whole numbers such as 63360 inches.
                lbl1.Text = Val(txtNum.Text) * 1609000
                lbl2.Text = Val(txtNum.Text) * 160900
                lbl3.Text = Val(txtNum.Text) * 16090
                lbl4.Text = Val(txtNum.Text) * 1609
                lbl5.Text = Val(txtNum.Text) * 1.609
                lbl6.Text = Val(txtNum.Text) * 63360
                lbl7.Text = Val(txtNum.Text) * 5280
                lbl8.Text = Val(txtNum.Text) * 1760
                lbl9.Text = Val(txtNum.Text)

        End Select
    End Sub

    ''' <summary>
    ''' Resets the display: every label shows "--", and txtNum is set to a single space, which Val
    ''' reads as 0. cboUnits.Text is set to Nothing so that no case matches until a unit is chosen
    ''' again.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        lbl1.Text = "--"
        lbl2.Text = "--"
        lbl3.Text = "--"
        lbl4.Text = "--"
        lbl5.Text = "--"
        lbl6.Text = "--"
        lbl7.Text = "--"
        lbl8.Text = "--"
        lbl9.Text = "--"
        txtNum.Text = " "
        cboUnits.Text = Nothing

    End Sub

    ''' <summary>
    ''' Nothing is set up on load, so until the first conversion the labels and unit box show
    ''' whatever they hold when the form opens.
    ''' </summary>
    Private Sub frmLongitud_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
