<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.cmdTiempo = New System.Windows.Forms.Button()
        Me.cmdFuerza = New System.Windows.Forms.Button()
        Me.cmdDensidad = New System.Windows.Forms.Button()
        Me.cmdVolumen = New System.Windows.Forms.Button()
        Me.cmdMasa = New System.Windows.Forms.Button()
        Me.cmdTrabajo = New System.Windows.Forms.Button()
        Me.cmdPresion = New System.Windows.Forms.Button()
        Me.cmdLongitud = New System.Windows.Forms.Button()
        Me.cmdTemperatura = New System.Windows.Forms.Button()
        Me.cmdVelocidad = New System.Windows.Forms.Button()
        Me.cmdPotencia = New System.Windows.Forms.Button()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmdSuperficie = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cmdTiempo
        '
        Me.cmdTiempo.BackColor = System.Drawing.Color.Navy
        Me.cmdTiempo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdTiempo.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.cmdTiempo.FlatAppearance.BorderSize = 0
        Me.cmdTiempo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.cmdTiempo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.cmdTiempo, "cmdTiempo")
        Me.cmdTiempo.ForeColor = System.Drawing.Color.White
        Me.cmdTiempo.Name = "cmdTiempo"
        Me.cmdTiempo.UseVisualStyleBackColor = False
        '
        'cmdFuerza
        '
        Me.cmdFuerza.BackColor = System.Drawing.Color.Navy
        Me.cmdFuerza.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdFuerza.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.cmdFuerza.FlatAppearance.BorderSize = 0
        Me.cmdFuerza.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.cmdFuerza.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.cmdFuerza, "cmdFuerza")
        Me.cmdFuerza.ForeColor = System.Drawing.Color.White
        Me.cmdFuerza.Name = "cmdFuerza"
        Me.cmdFuerza.UseVisualStyleBackColor = False
        '
        'cmdDensidad
        '
        Me.cmdDensidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdDensidad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdDensidad.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.cmdDensidad.FlatAppearance.BorderSize = 0
        Me.cmdDensidad.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.cmdDensidad.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.cmdDensidad, "cmdDensidad")
        Me.cmdDensidad.ForeColor = System.Drawing.Color.White
        Me.cmdDensidad.Name = "cmdDensidad"
        Me.cmdDensidad.UseVisualStyleBackColor = False
        '
        'cmdVolumen
        '
        Me.cmdVolumen.BackColor = System.Drawing.Color.Blue
        Me.cmdVolumen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdVolumen.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.cmdVolumen.FlatAppearance.BorderSize = 0
        Me.cmdVolumen.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.cmdVolumen.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.cmdVolumen, "cmdVolumen")
        Me.cmdVolumen.ForeColor = System.Drawing.Color.White
        Me.cmdVolumen.Name = "cmdVolumen"
        Me.cmdVolumen.UseVisualStyleBackColor = False
        '
        'cmdMasa
        '
        Me.cmdMasa.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdMasa.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdMasa.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.cmdMasa.FlatAppearance.BorderSize = 0
        Me.cmdMasa.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.cmdMasa.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.cmdMasa, "cmdMasa")
        Me.cmdMasa.ForeColor = System.Drawing.Color.White
        Me.cmdMasa.Name = "cmdMasa"
        Me.cmdMasa.UseVisualStyleBackColor = False
        '
        'cmdTrabajo
        '
        Me.cmdTrabajo.BackColor = System.Drawing.Color.Blue
        Me.cmdTrabajo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdTrabajo.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.cmdTrabajo.FlatAppearance.BorderSize = 0
        Me.cmdTrabajo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.cmdTrabajo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.cmdTrabajo, "cmdTrabajo")
        Me.cmdTrabajo.ForeColor = System.Drawing.Color.White
        Me.cmdTrabajo.Name = "cmdTrabajo"
        Me.cmdTrabajo.UseVisualStyleBackColor = False
        '
        'cmdPresion
        '
        Me.cmdPresion.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdPresion.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdPresion.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.cmdPresion.FlatAppearance.BorderSize = 0
        Me.cmdPresion.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.cmdPresion.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.cmdPresion, "cmdPresion")
        Me.cmdPresion.ForeColor = System.Drawing.Color.White
        Me.cmdPresion.Name = "cmdPresion"
        Me.cmdPresion.UseVisualStyleBackColor = False
        '
        'cmdLongitud
        '
        Me.cmdLongitud.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdLongitud.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdLongitud.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.cmdLongitud.FlatAppearance.BorderSize = 0
        Me.cmdLongitud.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.cmdLongitud.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.cmdLongitud, "cmdLongitud")
        Me.cmdLongitud.ForeColor = System.Drawing.Color.White
        Me.cmdLongitud.Name = "cmdLongitud"
        Me.cmdLongitud.UseVisualStyleBackColor = False
        '
        'cmdTemperatura
        '
        Me.cmdTemperatura.BackColor = System.Drawing.Color.Navy
        Me.cmdTemperatura.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdTemperatura.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.cmdTemperatura.FlatAppearance.BorderSize = 0
        Me.cmdTemperatura.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.cmdTemperatura.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.cmdTemperatura, "cmdTemperatura")
        Me.cmdTemperatura.ForeColor = System.Drawing.Color.White
        Me.cmdTemperatura.Name = "cmdTemperatura"
        Me.cmdTemperatura.UseVisualStyleBackColor = False
        '
        'cmdVelocidad
        '
        Me.cmdVelocidad.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdVelocidad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdVelocidad.FlatAppearance.BorderColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdVelocidad.FlatAppearance.BorderSize = 0
        Me.cmdVelocidad.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.cmdVelocidad.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.cmdVelocidad, "cmdVelocidad")
        Me.cmdVelocidad.ForeColor = System.Drawing.Color.White
        Me.cmdVelocidad.Name = "cmdVelocidad"
        Me.cmdVelocidad.UseVisualStyleBackColor = False
        '
        'cmdPotencia
        '
        Me.cmdPotencia.BackColor = System.Drawing.Color.Blue
        Me.cmdPotencia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdPotencia.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.cmdPotencia.FlatAppearance.BorderSize = 0
        Me.cmdPotencia.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.cmdPotencia.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.cmdPotencia, "cmdPotencia")
        Me.cmdPotencia.ForeColor = System.Drawing.Color.White
        Me.cmdPotencia.Name = "cmdPotencia"
        Me.cmdPotencia.UseVisualStyleBackColor = False
        '
        'cmdExit
        '
        resources.ApplyResources(Me.cmdExit, "cmdExit")
        Me.cmdExit.ForeColor = System.Drawing.Color.Teal
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'cmdSuperficie
        '
        Me.cmdSuperficie.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdSuperficie.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdSuperficie.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.cmdSuperficie.FlatAppearance.BorderSize = 0
        Me.cmdSuperficie.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.cmdSuperficie.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.cmdSuperficie, "cmdSuperficie")
        Me.cmdSuperficie.ForeColor = System.Drawing.Color.White
        Me.cmdSuperficie.Name = "cmdSuperficie"
        Me.cmdSuperficie.UseVisualStyleBackColor = False
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.ForeColor = System.Drawing.Color.Teal
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cmdSuperficie)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdPotencia)
        Me.Controls.Add(Me.cmdLongitud)
        Me.Controls.Add(Me.cmdTemperatura)
        Me.Controls.Add(Me.cmdVelocidad)
        Me.Controls.Add(Me.cmdVolumen)
        Me.Controls.Add(Me.cmdMasa)
        Me.Controls.Add(Me.cmdTrabajo)
        Me.Controls.Add(Me.cmdPresion)
        Me.Controls.Add(Me.cmdFuerza)
        Me.Controls.Add(Me.cmdDensidad)
        Me.Controls.Add(Me.cmdTiempo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdTiempo As System.Windows.Forms.Button
    Friend WithEvents cmdFuerza As System.Windows.Forms.Button
    Friend WithEvents cmdDensidad As System.Windows.Forms.Button
    Friend WithEvents cmdVolumen As System.Windows.Forms.Button
    Friend WithEvents cmdMasa As System.Windows.Forms.Button
    Friend WithEvents cmdTrabajo As System.Windows.Forms.Button
    Friend WithEvents cmdPresion As System.Windows.Forms.Button
    Friend WithEvents cmdLongitud As System.Windows.Forms.Button
    Friend WithEvents cmdTemperatura As System.Windows.Forms.Button
    Friend WithEvents cmdVelocidad As System.Windows.Forms.Button
    Friend WithEvents cmdPotencia As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdSuperficie As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
