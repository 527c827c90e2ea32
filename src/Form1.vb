Public Class Form1

    Dim Memoria As Double
    Dim Resultado As Double
    Dim Operador As String
    Dim TocaBorrar As Boolean
    ''' <summary>
    ''' Carriage return used as the line break inside message boxes.
    ''' </summary>
    Dim SaltoLinea As Char = Chr(13)

    Private Sub PantallaCursor()
        '**** MANTIENE EL FOCO EN TEXTBOXPANTALLA y CURSOR AL FINAL ****
        Me.TextboxPantalla.Focus()
        Me.TextboxPantalla.SelectionStart = Me.TextboxPantalla.MaxLength
        Me.TextboxPantalla.SelectionLength = 0
    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Al pulsar Esc activa el botón Salir (acaba el programa) 
        Me.CancelButton = Me.BtApagado

        '**** FECHA Y HORA ACTUAL DEL ORDENADOR ****
        Dim MiFechayHora As DateTime = Now
        ' ProperCase capitalises each word, such as the day and month names written by the current
        ' culture.
        TxtHora.Text = StrConv(Format(MiFechayHora, "dddd, dd/MMMM/yyyy, HH:mm "), VbStrConv.ProperCase)

    End Sub

    Private Sub TextboxPantalla_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextboxPantalla.KeyPress
        '**** PERMITE SÓLO NÚMEROS Y PUNTO ****
        Select Case e.KeyChar
            ' The comma is the decimal mark. Minus signs and dots are
            ' swallowed, so a sign can only come from BtSigno.
            Case "0" To "9", ","
                ' Digits and the comma are written by BtNumero_Click, as if their button was pressed.
                BtNumero_Click(Panel2.Controls(If(e.KeyChar = ",", "BtPunto", "Bt" & e.KeyChar)), e)
                e.Handled = True
            Case ControlChars.Back
                ' Backspace on a sign and one digit takes the sign too, as BtRetro does.
                If TextboxPantalla.Text.Length = 2 And TextboxPantalla.Text.StartsWith("-") Then TextboxPantalla.Text = ""
                e.Handled = False
            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub BtNumero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt7.Click, Bt9.Click, BtPunto.Click, Bt4.Click, Bt5.Click, Bt6.Click, Bt1.Click, Bt2.Click, Bt3.Click, Bt8.Click, Bt0.Click
        '**** LOS NÚMEROS (PULSAR los botones o el teclado) van escribiéndose en la PANTALLA *****
        ' One comma to a number, and a comma alone is written "0,", so CDbl can read the display.
        Dim Cifra As String = sender.Text
        If Cifra = "," And (TocaBorrar Or TextboxPantalla.Text = "") Then Cifra = "0,"
        If Cifra = "," And TextboxPantalla.Text.Contains(",") Then Cifra = ""
        If TocaBorrar = False Then
            If TextboxPantalla.Text.Length < TextboxPantalla.MaxLength Then
                TextboxPantalla.Text = TextboxPantalla.Text & Cifra
            ElseIf TextboxPantalla.Text.Length = TextboxPantalla.MaxLength Then
                '**** Si quieres meter más de 12 números ****
                MessageBox.Show("Ya hay 12 números en la pantalla.", "Más de 12 NO")
            ElseIf TextboxPantalla.Text = "" Then
                TextboxPantalla.Text = Cifra
            End If
        Else
            TextboxPantalla.Text = Cifra
            TocaBorrar = False
        End If
    
        '**** Para que se mantenga el foco en TextboxPantalla y el CURSOR al final al pulsar botones (o teclas) numéricos ****
        PantallaCursor()

    End Sub

    Private Sub BtIgual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtIgual.Click
        '**** IGUAL OBLIGA A HACER el CALCULO SEGÚN VARIABLE OPERADOR Y BORRA los OPERANDOS ****
        If TextboxPantalla.Text.Length > 0 Then
            Calcular()
            ' Zeroing after the result is shown lets the next operator pick up the displayed
            ' number through the empty-operator branch.
            Resultado = 0
            Operador = ""

        Else
            Resultado = 0
        End If
        '**** Para que se mantenga el foco en TextboxPantalla y el CURSOR al final al pulsar el botón IGUAL ****
        Me.PantallaCursor()

    End Sub

    ''' <summary>
    ''' Resultado holds the left operand and Operador the operation waiting for it. Each call folds
    ''' the display into Resultado, shows it rounded to 3 decimals and sets TocaBorrar.
    ''' </summary>
    Private Sub Calcular()
        '**** ACTUALIZA el valor de la pantalla SEGÚN Operador ****
        Select Case Operador
            Case ""
                If TextboxPantalla.Text.Length > 0 Then
                    Resultado = CDbl(TextboxPantalla.Text)
                Else
                    Resultado = 0
                End If
            Case "+"
                If TextboxPantalla.Text.Length > 0 Then
                    Resultado = Resultado + CDbl(TextboxPantalla.Text)
                Else
                    Resultado = 0
                End If
            Case "-"

                If TextboxPantalla.Text.Length > 0 Then
                    Resultado = Resultado - CDbl(TextboxPantalla.Text)
                Else
                    Resultado = 0
                End If
            Case "*"

                If TextboxPantalla.Text.Length > 0 Then
                    Resultado = Resultado * CDbl(TextboxPantalla.Text)
                Else
                    Resultado = 0
                End If
            Case "/"

                If TextboxPantalla.Text.Length > 0 Then
                    Resultado = Resultado / CDbl(TextboxPantalla.Text)
                Else
                    Resultado = 0
                End If

        End Select
        ' The Double is turned into text by the current culture, so the decimal mark it writes is
        ' the one CDbl expects when the value is read back.
        TextboxPantalla.Text = Math.Round(Resultado, 3)
        '**** Resetea TocaBorrar porque el número en TextBoxPantalla se ha sustituido por el RESULTADO ****
        TocaBorrar = True

    End Sub

    Private Sub BtSuma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtSuma.Click
        '**** (a+b) AL PULSAR LOS BOTONES SUMA, RESTA, DIVISIÓN Y MULTIPLICACIÓN SE COGE EL 1º OPERADOR, calcula lo que haya en la pantalla ****
        '**** se guarda en la variable Resultado y resetea TextBoxPantalla ****
        If TextboxPantalla.Text.Length > 0 Then
            ' Calcular must run before Operador changes, because it applies the operator still
            ' pending. Chains go left to right with no precedence: 2 + 3 * 4 = gives 20.
            Calcular()
            TextboxPantalla.Text = ""
            Operador = "+"

        ElseIf Operador <> "" Then
            ' A second operator in a row replaces the pending one and keeps the left operand.
            Operador = "+"
        Else
            Resultado = 0
        End If

        '**** Para que se mantenga el foco en TextboxPantalla y el CURSOR al final ****
        Me.PantallaCursor()

    End Sub

    Private Sub BtResta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtResta.Click
        If TextboxPantalla.Text.Length > 0 Then
            Calcular()
            TextboxPantalla.Text = ""
            Operador = "-"

        ElseIf Operador <> "" Then
            Operador = "-"
        Else
            Resultado = 0
        End If
        PantallaCursor()

    End Sub

    Private Sub BtMultiplica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtMultiplica.Click
        If TextboxPantalla.Text.Length > 0 Then
            Calcular()
            TextboxPantalla.Text = ""
            Operador = "*"

        ElseIf Operador <> "" Then
            Operador = "*"
        Else
            Resultado = 0
        End If
        PantallaCursor()

    End Sub

    Private Sub BtDivide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtDivide.Click
        If TextboxPantalla.Text.Length > 0 Then
            Calcular()
            TextboxPantalla.Text = ""
            Operador = "/"

        ElseIf Operador <> "" Then
            Operador = "/"
        Else
            Resultado = 0
        End If
        PantallaCursor()

    End Sub

    Private Sub BtCuadrado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtCuadrado.Click
        '**** AL PULSAR CUADRADO se hace el cuadrado del número META EN TEXTBOX PANTALLA ****
        If TextboxPantalla.Text.Length > 0 Then
            '**** "ROUND" limita los decimales en el resultado a 3 ***
            TextboxPantalla.Text = Math.Round(TextboxPantalla.Text ^ 2, 3)
            TocaBorrar = True
            ' Large results turn into exponent text once converted, e.g. squaring 100000000 shows
            ' 1E+16. That "E" is how an overflowing display is detected.
            If TextboxPantalla.Text.IndexOf("E") >= 0 Then
                MessageBox.Show("El resultado es muy grande." & SaltoLinea & "Vamos a empezar de nuevo.", "Número grande NO")
                TextboxPantalla.Text = ""
            End If

        Else
            Resultado = 0
        End If
        PantallaCursor()

    End Sub

    Private Sub BtSigno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtSigno.Click
        If TextboxPantalla.Text.Length = 0 Then
            TextboxPantalla.Text = ""
        Else
            '**** SI NEGATIVO QUITA SIGNO ****
            If Math.Sign(CDbl(TextboxPantalla.Text)) = -1 Then
                TextboxPantalla.Text = TextboxPantalla.Text.Remove(0, 1)
                '**** SI POSITIVO PONER SIGNO ****
            ElseIf Math.Sign(CDbl(TextboxPantalla.Text)) = 1 Then
                TextboxPantalla.Text = "-" & TextboxPantalla.Text
            End If
        End If
        PantallaCursor()

    End Sub

    Private Sub BtSqrt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtSqrt.Click
        '**** CALCULA RAIZ DE UN NÚMERO POSITIVO ****

        If TextboxPantalla.Text = "" Then
            Resultado = 0
            PantallaCursor()
        End If

        If TextboxPantalla.Text.Length > 0 Then
            '**** PERMITE RAIZ DE NEGATIVOS y DA EL VALOR POSITIVO ****
            If Math.Sign(CDbl(TextboxPantalla.Text)) = -1 Then
                TextboxPantalla.Text = TextboxPantalla.Text.Remove(0, 1)
            End If
            '**** ROUND limita los decimales en el resultado a 3 ***
            TextboxPantalla.Text = System.Math.Round(Math.Sqrt(TextboxPantalla.Text), 3, MidpointRounding.ToEven)
            TocaBorrar = True
        End If
    End Sub

    Private Sub BtRetro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtRetro.Click
        '**** AL PULSAR RETROCESO BORRA LOS ÚLTIMOS NÚMEROS PULSADOS EN EL TEXTBOX ****
        If TextboxPantalla.Text <> "" Then
            '**** FUNCIONA BIEN CUANDO TIENES MÁS DE UN NÚMERO ****
            If TextboxPantalla.Text.Length > 2 Then
                TextboxPantalla.Text = TextboxPantalla.Text.Remove(TextboxPantalla.Text.Length - 1, 1)
            ElseIf TextboxPantalla.Text.Length = 1 Then
                TextboxPantalla.Text = ""
                '***** FUNCIONA BIEN CUANDO QUEDAN SÓLO LOS DOS ÚLTIMOS NÚMEROS (SIN COMA)
            Else
                '*** BORRA el NEGATIVO ***
                If TextboxPantalla.Text.StartsWith("-") Then
                    TextboxPantalla.Text = ""
                    '*** BORRA la COMA hasta el final ***
                ElseIf TextboxPantalla.Text = "0," Then
                    TextboxPantalla.Text = ""
                Else
                    TextboxPantalla.Text = TextboxPantalla.Text.Remove(1, 1)
                End If
            End If
        Else
            '*** Si no hay ningun número en la pantalla no resetees en continuo ***
            MessageBox.Show("La pantalla está vacía." & SaltoLinea & "No sigas pulsando Retroceso.", "Retroceso NO")
        End If
        PantallaCursor()

    End Sub

    Private Sub BtAcero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtAcero.Click
        '**** RESETEA RESULTADO, BORRA TEXTBOX Y OPERADOR ****
        Resultado = 0
        TextboxPantalla.Text = ""
        Operador = ""
        PantallaCursor()

    End Sub

    Private Sub BtApagado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtApagado.Click
        Me.Close()

    End Sub

    Private Sub BtMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtMS.Click
        If TextboxPantalla.Text.Length > 0 Then
            Memoria = TextboxPantalla.Text
        End If
        PantallaCursor()

    End Sub

    Private Sub BtMR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtMR.Click
        '**** EN LA PANTALLA VACÍA PONE EL # DE MS, si LO HAY, si lo suma, añade y si no pues nada ****
        If TextboxPantalla.Text.Length > 0 Then
            ' A non-empty display is overwritten, not added to.
            TextboxPantalla.Text = Memoria
        ElseIf TextboxPantalla.Text.Length = 0 Then
            ' A memory of 0 counts as empty, so MR leaves an empty display empty.
            If Memoria <> 0 Then TextboxPantalla.Text = Memoria
            If Memoria = 0 Then TextboxPantalla.Text = ""
        End If
        PantallaCursor()

    End Sub

    Private Sub BtMC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtMC.Click
        Memoria = 0
        PantallaCursor()

    End Sub

    Private Sub BtC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtC.Click
        ' Clears only the entry. Resultado and Operador survive, so the pending operation
        ' continues with the next number.
        If Len(TextboxPantalla.Text) > 0 Then
            TextboxPantalla.Text = ""
        End If
        PantallaCursor()

    End Sub

    Private Sub MenuSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSalir.Click
        Me.Close()

    End Sub

    Private Sub MenuCalculadora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCalculadora.Click

        PantallaCursor()
        Dim form2 As New Form2
        ' ShowDialog is modal: this form takes no input until Form2 closes.
        form2.ShowDialog()
    End Sub

End Class
