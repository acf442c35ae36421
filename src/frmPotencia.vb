''' <summary>
''' Converts a power typed in txtNum, in the unit chosen in cboUnits, into six units shown in lbl1
''' to lbl6 when OK is clicked, and Button2 puts every row back to "--" and empties the input. Each
''' row is Val of the input times the factor from the chosen unit to that row's unit, so the chosen
''' unit's own row just repeats the number.
''' </summary>
Public Class frmPotencia

    ''' <summary>
    ''' Only the exact unit strings below do anything. With any other text, including the empty text
    ''' Button2 leaves, no label changes.
    ''' </summary>
    Private Sub cmdOk_Click(sender As Object, e As EventArgs) Handles cmdOk.Click
        ' Each case fills lbl1 to lbl6 as W, kW, CV, HP, kcal/h, BTU/h.
        Select Case cboUnits.Text

            Case "W"
                lbl1.Text = Val(txtNum.Text)
                lbl2.Text = Val(txtNum.Text) * 0.001
                lbl3.Text = Val(txtNum.Text) * 0.001359622
                lbl4.Text = Val(txtNum.Text) * 0.001341022
                lbl5.Text = Val(txtNum.Text) * 0.8598452
                lbl6.Text = Val(txtNum.Text) * 3.412142

            Case "kW"
                lbl1.Text = Val(txtNum.Text) * 1000
                lbl2.Text = Val(txtNum.Text)
                lbl3.Text = Val(txtNum.Text) * 1.359622
                lbl4.Text = Val(txtNum.Text) * 1.341022
                lbl5.Text = Val(txtNum.Text) * 859.8452
                lbl6.Text = Val(txtNum.Text) * 3412.142

            Case "CV"
                ' Example: 1 CV gives 735.4987 W here and 0.9863201 HP in lbl4, the values the
                ' tests check.
                lbl1.Text = Val(txtNum.Text) * 735.4987
                lbl2.Text = Val(txtNum.Text) * 0.7354987
                lbl3.Text = Val(txtNum.Text)
                lbl4.Text = Val(txtNum.Text) * 0.9863201
                lbl5.Text = Val(txtNum.Text) * 632.4151
                lbl6.Text = Val(txtNum.Text) * 2509.626

            Case "HP"
                lbl1.Text = Val(txtNum.Text) * 745.6999
                lbl2.Text = Val(txtNum.Text) * 0.7456999
                lbl3.Text = Val(txtNum.Text) * 1.01387
                lbl4.Text = Val(txtNum.Text)
                lbl5.Text = Val(txtNum.Text) * 641.1865
                lbl6.Text = Val(txtNum.Text) * 2544.434

            Case "kcal/h"
                lbl1.Text = Val(txtNum.Text) * 1.163
                lbl2.Text = Val(txtNum.Text) * 0.001163
                lbl3.Text = Val(txtNum.Text) * 0.00158124
                lbl4.Text = Val(txtNum.Text) * 0.001559609
                lbl5.Text = Val(txtNum.Text)
                lbl6.Text = Val(txtNum.Text) * 3.968321

            Case "BTU/h"
                lbl1.Text = Val(txtNum.Text) * 0.2930711
                lbl2.Text = Val(txtNum.Text) * 0.0002930711
                lbl3.Text = Val(txtNum.Text) * 0.0003984658
                lbl4.Text = Val(txtNum.Text) * 0.0003930148
                lbl5.Text = Val(txtNum.Text) * 0.2519958
                lbl6.Text = Val(txtNum.Text)

        End Select

    End Sub

    ''' <summary>
    ''' Setting the combo text to Nothing makes it read as empty, so a later OK matches no case
    ''' until a unit is picked again.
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
