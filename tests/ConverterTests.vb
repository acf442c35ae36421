Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices
Imports WindowsApplication1

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test drives the real windows: it starts the menu as the program does, clicks a menu button,
''' fills the form that opens and reads its labels as text. The tests share Application.OpenForms,
''' which the assembly attribute keeps from running in parallel, and Dispose closes every form after
''' each test.
''' </summary>
Public Class ConverterTests
    Implements IDisposable

    ' Starts the menu as the program does: My.Application's OnCreateMainForm picks the main form.
    Private Shared Function ShowMenu() As Form
        ' My.MyApplication is not public, so it is built by reflection with nonPublic set to True.
        Dim app = Activator.CreateInstance(GetType(frmMain).Assembly.GetType("WindowsApplication1.My.MyApplication"), True)
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OnCreateMainForm is protected, and calling it sets MainForm to the form the project
        ' chose as its start form.
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim menu = CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app), Form)
        ' Showing the menu puts it in Application.OpenForms before any button is clicked.
        menu.Show()
        Return menu
    End Function

    Private Shared Function Find(form As Form, name As String) As Control
        ' Searches nested containers too and takes the first match; a missing name throws on the
        ' index.
        Return form.Controls.Find(name, True)(0)
    End Function

    ' Types the number, picks the unit and presses OK.
    Private Shared Sub Enter(form As Form, number As String, unit As String)
        Find(form, "txtNum").Text = number
        ' Picking the item sets the combo text, which is what cmdOk_Click matches on.
        CType(Find(form, "cboUnits"), ComboBox).SelectedItem = unit
        CType(Find(form, "cmdOk"), Button).PerformClick()
    End Sub

    ' Clicks the menu button, then converts in the window it opened.
    Private Shared Function Convert(button As String, formName As String, number As String, unit As String) As Form
        CType(Find(ShowMenu(), button), Button).PerformClick()
        ' Looks up the opened window by its Name, and the result is Nothing if the click opened no
        ' such form.
        Dim form = Application.OpenForms(formName)
        Enter(form, number, unit)
        Return form
    End Function

    ' Each row lbl1, lbl2, ... must hold its expected value to four significant figures.
    Private Shared Sub AssertRows(form As Form, ParamArray expected As Double())
        For i = 0 To expected.Length - 1
            Dim actual = Double.Parse(Find(form, "lbl" & (i + 1)).Text)
            ' The tolerance is relative: for 2509.6 the label may read about 2508.35 to 2510.85,
            ' so 2509.626 passes, while an expected 0 would need an exact 0.
            Assert.True(Math.Abs(actual - expected(i)) <= 0.0005 * Math.Abs(expected(i)),
                        $"lbl{i + 1}: expected {expected(i)}, got {actual}")
        Next
        ' Checks that no label exists past the last expected one, so the row count is tested too.
        Assert.Empty(form.Controls.Find("lbl" & (expected.Length + 1), True))
    End Sub

    ' Nuevo restores "--" in every row and clears the number and the unit.
    Private Shared Sub AssertNuevo(form As Form, rows As Integer)
        CType(Find(form, "Button2"), Button).PerformClick()
        For i = 1 To rows
            Assert.Equal("--", Find(form, "lbl" & i).Text)
        Next
        Assert.Equal(" ", Find(form, "txtNum").Text)
        ' Nothing assigned to the combo text reads back as an empty string.
        Assert.Equal("", Find(form, "cboUnits").Text)
    End Sub

    <Fact>
    Public Sub Fuerza()
        Dim form = Convert("cmdFuerza", "frmFuerza", "2.5", "Lb-Fuerza(lbf)")
        AssertRows(form, 11.12, 1112055.4, 1.134, 40, 2.5)
        AssertNuevo(form, 5)
    End Sub

    <Fact>
    Public Sub Longitud()
        Dim form = Convert("cmdLongitud", "frmLongitud", "2", "m")
        AssertRows(form, 2000, 200, 20, 2, 0.002, 78.74, 6.562, 2.188, 0.0012428)
        AssertNuevo(form, 9)
    End Sub

    <Fact>
    Public Sub Masa()
        Dim form = Convert("cmdMasa", "frmMasa", "2", "kg")
        AssertRows(form, 2000000, 2000, 2, 0.002, 70.55, 4.41)
        AssertNuevo(form, 6)
    End Sub

    <Fact>
    Public Sub Presion()
        Dim form = Convert("cmdPresion", "frmPresion", "2", "atm")
        AssertRows(form, 2, 202650, 2026.5, 202.65, 0.20265, 2.0265)
        AssertNuevo(form, 6)
    End Sub

    <Fact>
    Public Sub Velocidad()
        Dim form = Convert("cmdVelocidad", "frmVelocidad", "100", "km/h")
        AssertRows(form, 27.78, 91.13, 1667, 5468, 100, 62.14)
        AssertNuevo(form, 6)
    End Sub

    <Fact>
    Public Sub Superficie()
        Dim form = Convert("cmdSuperficie", "frmSuperficie", "3", "ha")
        ' For 3 ha, 3 × 107639.1 = 322917.3 ft², which is within the 161 allowed around 322916.7.
        AssertRows(form, 300000000, 30000, 3, 0.03, 322916.7, 7.413)
        AssertNuevo(form, 6)
    End Sub

    <Fact>
    Public Sub Tiempo()
        Dim form = Convert("cmdTiempo", "frmTiempo", "2", "h")
        AssertRows(form, 7200, 120, 2, 0.08333, 0.0119, 0.0002283)
        AssertNuevo(form, 6)
    End Sub

    <Fact>
    Public Sub Trabajo()
        Dim form = Convert("cmdTrabajo", "frmTrabajo", "10", "J")
        AssertRows(form, 10, 100000000, 1.0197, 2.388, 0.000002778, 7.376)
        AssertNuevo(form, 6)
    End Sub

    <Fact>
    Public Sub Potencia()
        Dim form = Convert("cmdPotencia", "frmPotencia", "1", "CV")
        AssertRows(form, 735.5, 0.7355, 1, 0.9863, 632.4, 2509.6)
        AssertNuevo(form, 6)
    End Sub

    <Fact>
    Public Sub Densidad()
        Dim form = Convert("cmdDensidad", "frmDensidad", "1", "g/cm³")
        AssertRows(form, 1000, 1, 62.43, 0.03613, 8.345)
        AssertNuevo(form, 5)
    End Sub

    <Fact>
    Public Sub Volumen()
        Dim form = Convert("cmdVolumen", "frmVolumen", "10", "L")
        AssertRows(form, 10000, 10, 0.01, 610.2, 0.3531, 2.642)
        AssertNuevo(form, 6)
    End Sub

    <Fact>
    Public Sub Temperatura()
        Dim form = Convert("cmdTemperatura", "frmTemperatura", "100", "°C")
        AssertRows(form, 100, 212, 373.15)
        ' °F and K are offsets from °C as well as factors.
        Enter(form, "-40", "°F")
        ' At -40, °C and °F agree, and K is -40 + 273.15 = 233.15. Enter reuses the same form
        ' without reopening it.
        AssertRows(form, -40, -40, 233.15)
        AssertNuevo(form, 3)
    End Sub

    <Fact>
    Public Sub OkWithNoUnitKeepsTheRows()
        Dim form = Convert("cmdMasa", "frmMasa", "2", "kg")
        ' After Button2 the unit text is empty, so OK with 5 matches no case and lbl1 keeps "--".
        CType(Find(form, "Button2"), Button).PerformClick()
        Find(form, "txtNum").Text = "5"
        CType(Find(form, "cmdOk"), Button).PerformClick()
        Assert.Equal("--", Find(form, "lbl1").Text)
    End Sub

    <Fact>
    Public Sub PageButtonHandsTheAddressToExplorer()
        ' Deleting the log first means both lines must come from these two clicks.
        IO.File.Delete("explorer.log")
        Dim page = CType(Find(ShowMenu(), "Button1"), Button)
        page.PerformClick()
        page.PerformClick()
        ' Shell does not wait for Explorer, so wait briefly for both lines.
        For i = 1 To 50
            ' Polls up to 50 times at 100 ms, about five seconds, and stops as soon as two lines
            ' exist.
            If IO.File.Exists("explorer.log") AndAlso IO.File.ReadAllLines("explorer.log").Length = 2 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Equal({"https://repositorio.example/conversor", "https://repositorio.example/conversor"}, IO.File.ReadAllLines("explorer.log"))
    End Sub

    ''' <summary>
    ''' xUnit calls this after each test, so the next test starts with no forms left open.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the list first, because closing a form removes it from OpenForms during
        ' the loop.
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
    End Sub
End Class
