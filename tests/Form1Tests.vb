''' <summary>
''' Drives a real Form1 through its buttons, menu and keys, as a person would.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' The test runner builds a new instance for each test, so every test gets a fresh Form1, and
    ''' Dispose closes it afterwards.
    ''' </summary>
    Private ReadOnly Calc As New Form1
    ''' <summary>
    ''' Reloj is a WinForms timer, so its Tick runs on the UI message loop. A test blocked in a
    ''' modal window is still pumping that loop, so Reloj fires every 100 ms and can close the
    ''' window.
    ''' </summary>
    Private ReadOnly Reloj As New Timer With {.Interval = 100}
    ''' <summary>
    ''' The last modal window that Reloj closed.
    ''' </summary>
    Private Cerrada As Form

    Public Sub New()
        AddHandler Reloj.Tick, AddressOf CerrarDialogo
        ' Reloj is started before Calc is shown, so the closing of dialogs is in place before any
        ' test clicks a button.
        Reloj.Start()
        Calc.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Reloj.Dispose()
        ' ToArray takes a snapshot first, because disposing a form removes it from
        ' Application.OpenForms during the loop.
        For Each abierta In Application.OpenForms.Cast(Of Form).ToArray()
            abierta.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Reloj ticks only inside a modal loop: it closes the message box or Form2 that blocks it.
    ''' </summary>
    Private Sub CerrarDialogo(sender As Object, e As EventArgs)
        ' Any open form other than Calc is taken as the blocking window. Cerrada keeps it, so a
        ' test can read its Text after the click that opened it returns.
        For Each abierta In Application.OpenForms.Cast(Of Form).Where(Function(f) f IsNot Calc).ToArray()
            Cerrada = abierta
            abierta.Close()
        Next
    End Sub

    Private Function Buscar(nombre As String) As Control
        ' The search covers nested controls too. If no control has that name, index 0 throws, and
        ' the test fails at that point.
        Return Calc.Controls.Find(nombre, True)(0)
    End Function

    Private Function Pantalla() As String
        Return Buscar("TextboxPantalla").Text
    End Function

    ''' <summary>
    ''' Clicks the buttons named, or written as the keys of a calculation such as "2+3*4=".
    ''' </summary>
    Private Sub Pulsar(ParamArray teclas As String())
        ' Digits need no entry here, because they map to "Bt" plus the digit, so '7' becomes
        ' "Bt7". Any other character not in this map throws KeyNotFoundException.
        Dim nombres As New Dictionary(Of Char, String) From {
            {","c, "BtPunto"}, {"+"c, "BtSuma"}, {"-"c, "BtResta"}, {"*"c, "BtMultiplica"}, {"/"c, "BtDivide"}, {"="c, "BtIgual"}}
        For Each tecla In teclas
            ' An argument that starts with "Bt" is one button name. Anything else is clicked
            ' character by character, so "2+3*4=" clicks Bt2, BtSuma, Bt3, BtMultiplica, Bt4 and
            ' BtIgual.
            If tecla.StartsWith("Bt") Then
                CType(Buscar(tecla), Button).PerformClick()
            Else
                For Each c In tecla
                    CType(Buscar(If(Char.IsDigit(c), "Bt" & c, nombres(c))), Button).PerformClick()
                Next
            End If
        Next
    End Sub

    Private Sub Invocar(objeto As Object, metodo As String, argumento As Object)
        ' The method is found by the argument's runtime type, so passing Keys.Enter selects the
        ' protected ProcessDialogKey(Keys).
        objeto.GetType().GetMethod(metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance,
                                   Nothing, {argumento.GetType()}, Nothing).Invoke(objeto, {argumento})
    End Sub

    <Fact>
    Public Sub Arranque_MuestraLaFechaEnEspanol()
        Dim dias = {"Domingo", "Lunes", "Martes", "Miércoles", "Jueves", "Viernes", "Sábado"}
        Dim meses = {"Enero", "Febrero", "Marzo", "Abril", "Mayo", "Junio", "Julio", "Agosto", "Septiembre", "Octubre", "Noviembre", "Diciembre"}
        Dim hoy = Date.Now
        ' DayOfWeek counts from 0 for Sunday and Month from 1, which is why the indexes line up.
        ' The time is matched only as digit pairs, so a change of minute cannot fail the test, and
        ' the text must end in a space.
        Assert.Matches("^" & dias(hoy.DayOfWeek) & ", " & hoy.ToString("dd") & "/" & meses(hoy.Month - 1) & "/" & hoy.Year & ", \d\d:\d\d $", Buscar("TxtHora").Text)
    End Sub

    <Fact>
    Public Sub Programa_ArrancaYSigueAbierto()
        Dim programa = Diagnostics.Process.Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "cylaRel.exe") & """")
        Try
            ' WaitForExit returns False when the process is still running after 5000 ms, and that
            ' is the passing case.
            Assert.False(programa.WaitForExit(5000))
        Finally
            programa.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub Cifras_YComaEscribenElNumeroHasta12()
        Pulsar("1,5")
        Assert.Equal("1,5", Pantalla())
        ' The thirteenth digit raises a message box that Reloj closes, and the display keeps only
        ' the first twelve digits.
        Pulsar("BtAcero", "1234567890123")
        Assert.Equal("Más de 12 NO", Cerrada.Text)
        Assert.Equal("123456789012", Pantalla())
        ' A leading comma becomes "0," and a repeated comma is dropped, so the display reads
        ' "0,5", and 0,5 + 1 gives 1,5.
        Pulsar("BtAcero", ",,5+1=")
        Assert.Equal("1,5", Pantalla())
    End Sub

    <Fact>
    Public Sub Teclado_EscribeCifrasYComaComoLosBotonesYDejaPasarRetroceso()
        ' Every character except Back must come back as Handled. The letter, '-' and '.' leave the
        ' display unchanged, so ",5,9" ends as "0,59".
        For Each c In ",5,9" & ControlChars.Back & "a-."
            Dim e As New KeyPressEventArgs(c)
            Invocar(Buscar("TextboxPantalla"), "OnKeyPress", e)
            Assert.Equal(c <> ControlChars.Back, e.Handled)
        Next
        Assert.Equal("0,59", Pantalla())
        Pulsar("BtAcero", "5", "BtSigno")
        Invocar(Buscar("TextboxPantalla"), "OnKeyPress", New KeyPressEventArgs(ControlChars.Back))
        ' Back on "-5" empties the whole display instead of leaving "-".
        Assert.Equal("", Pantalla())
    End Sub

    <Fact>
    Public Sub Operaciones_EncadenanDeIzquierdaADerechaYRedondean()
        ' The operations chain from left to right: 2+3 is worked out when * is pressed, so the
        ' result is 5*4 = 20, not 14.
        Pulsar("2+3*4=")
        Assert.Equal("20", Pantalla())
        Pulsar("1/3=")
        ' The result is rounded to three decimals, with a comma as the decimal separator.
        Assert.Equal("0,333", Pantalla())
        Pulsar("5+-3=")
        Assert.Equal("2", Pantalla())
        Pulsar("7-12")
        ' Enter acts as equals, so 7-12 gives -5.
        Invocar(Calc, "ProcessDialogKey", Keys.Enter)
        Assert.Equal("-5", Pantalla())
    End Sub

    <Fact>
    Public Sub PantallaVacia_DescartaElPrimerOperando()
        For Each boton In {"BtIgual", "BtCuadrado", "BtSqrt"}
            ' After "5+" the display is empty, so each button clears the pending sum, and "3="
            ' then shows just 3.
            Pulsar("BtAcero", "5+", boton, "3=")
            Assert.Equal("3", Pantalla())
        Next
    End Sub

    <Fact>
    Public Sub Pow_ElevaAlCuadradoYAvisaDelDesborde()
        Pulsar("12", "BtCuadrado")
        Assert.Equal("144", Pantalla())
        ' The square of 100000000 raises the "Número grande NO" box and leaves the display empty.
        Pulsar("BtAcero", "100000000", "BtCuadrado")
        Assert.Equal("Número grande NO", Cerrada.Text)
        Assert.Equal("", Pantalla())
    End Sub

    <Fact>
    Public Sub Sqrt_DaLaRaizDelValorAbsoluto()
        Pulsar("2", "BtSqrt")
        Assert.Equal("1,414", Pantalla())
        ' The root is taken of the absolute value, so -9 gives 3, and √2 rounds to 1,414.
        Pulsar("BtAcero", "9", "BtSigno", "BtSqrt")
        Assert.Equal("3", Pantalla())
    End Sub

    <Fact>
    Public Sub Signo_CambiaElSignoYDejaElCero()
        Pulsar("5", "BtSigno")
        Assert.Equal("-5", Pantalla())
        Pulsar("BtSigno")
        Assert.Equal("5", Pantalla())
        ' Changing the sign of 0 keeps "0" rather than showing "-0".
        Pulsar("BtAcero", "0", "BtSigno")
        Assert.Equal("0", Pantalla())
    End Sub

    <Fact>
    Public Sub Retroceso_BorraElUltimoCaracter()
        Pulsar("123", "BtRetro")
        Assert.Equal("12", Pantalla())
        Pulsar("BtRetro")
        Assert.Equal("1", Pantalla())
        Pulsar("BtAcero", "5", "BtSigno", "BtRetro")
        Assert.Equal("", Pantalla())
        ' "-0,5" needs three presses to empty, so Back removes the "-0" together.
        Pulsar("0,5", "BtSigno", "BtRetro", "BtRetro", "BtRetro")
        Assert.Equal("", Pantalla())
        Pulsar("0,", "BtRetro")
        Assert.Equal("", Pantalla())
        Pulsar("BtRetro")
        ' Back on an empty display raises the "Retroceso NO" box.
        Assert.Equal("Retroceso NO", Cerrada.Text)
    End Sub

    <Fact>
    Public Sub C_BorraLaEntradaYPonerACeroTambienLaOperacion()
        ' BtC clears only the 3 and keeps "5+", so the result is 9. BtAcero also drops the
        ' operation, leaving just 4.
        Pulsar("5+3", "BtC", "4=")
        Assert.Equal("9", Pantalla())
        Pulsar("5+3", "BtAcero", "4=")
        Assert.Equal("4", Pantalla())
    End Sub

    <Fact>
    Public Sub Memoria_GuardaRecuperaYBorra()
        Pulsar("7", "BtMS", "BtAcero", "BtMR")
        Assert.Equal("7", Pantalla())
        ' MR replaces the typed 2 rather than adding to it.
        Pulsar("BtAcero", "2", "BtMR")
        Assert.Equal("7", Pantalla())
        Pulsar("BtMC", "BtAcero", "BtMR")
        Assert.Equal("", Pantalla())
    End Sub

    <Fact>
    Public Sub Salir_CierraLaCalculadoraPorBotonMenuYEsc()
        Dim salidas As Action(Of Form1)() = {
            Sub(f) CType(f.Controls.Find("BtApagado", True)(0), Button).PerformClick(),
            Sub(f) f.Menu.MenuItems(1).PerformClick(),
            Sub(f) Invocar(f, "ProcessDialogKey", Keys.Escape)}
        For Each salir In salidas
            ' Each exit is tried on a new Form1, so Calc stays open.
            Dim otra As New Form1
            otra.Show()
            salir(otra)
            Assert.True(otra.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub MenuCalculadora_AbreForm2Modal()
        ' PerformClick returns only after Reloj has closed the modal Form2, and afterwards Calc
        ' still calculates.
        Calc.Menu.MenuItems(0).PerformClick()
        Assert.IsType(Of Form2)(Cerrada)
        Pulsar("2+2=")
        Assert.Equal("4", Pantalla())
    End Sub
End Class
