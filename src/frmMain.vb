''' <summary>
''' Main menu window whose button handlers each do one thing: twelve of them open another window,
''' one opens an external address through Explorer, and one ends the whole program. No state is
''' shared between handlers, and they can be clicked in any order.
''' </summary>
Public Class frmMain
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' Terminar la ejecución de la aplicación
        End
    End Sub
    Private Sub cmdSuperficie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSuperficie.Click
        ' Se llamó a la sub Show que hace que aparezca la siguiente interfaz
        frmSuperficie.Show()
    End Sub
    Private Sub cmdTiempo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTiempo.Click
        frmTiempo.Show()
    End Sub
    Private Sub cmdPresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPresion.Click
        frmPresion.Show()
    End Sub
    Private Sub cmdTrabajo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTrabajo.Click
        frmTrabajo.Show()
    End Sub
    Private Sub cmdPotencia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPotencia.Click
        frmPotencia.Show()
    End Sub
    Private Sub cmdDensidad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDensidad.Click
        frmDensidad.Show()
    End Sub
    Private Sub cmdFuerza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFuerza.Click
        frmFuerza.Show()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Shell starts Explorer with the address as its argument and returns without waiting for
        ' it.
        Shell("Explorer https://repositorio.example/conversor")
    End Sub
    Private Sub cmdMasa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMasa.Click
        frmMasa.Show()
    End Sub
    Private Sub cmdVolumen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVolumen.Click
        frmVolumen.Show()
    End Sub
    Private Sub cmdVelocidad_Click(sender As System.Object, e As System.EventArgs) Handles cmdVelocidad.Click
        frmVelocidad.Show()
    End Sub
    Private Sub cmdLongitud_Click(sender As System.Object, e As System.EventArgs) Handles cmdLongitud.Click
        frmLongitud.Show()
    End Sub
    ''' <summary>
    ''' Like the other buttons, this reuses the default instance of frmTemperatura.
    ''' </summary>
    Private Sub cmdTemperatura_Click(sender As Object, e As EventArgs) Handles cmdTemperatura.Click
        frmTemperatura.Show()
    End Sub
End Class
