<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form sobrescribe a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BtC As System.Windows.Forms.Button
    Friend WithEvents bt2 As System.Windows.Forms.Button
    Friend WithEvents bt3 As System.Windows.Forms.Button
    Friend WithEvents bt4 As System.Windows.Forms.Button
    Friend WithEvents bt5 As System.Windows.Forms.Button
    Friend WithEvents bt6 As System.Windows.Forms.Button
    Friend WithEvents bt7 As System.Windows.Forms.Button
    Friend WithEvents Bt1 As System.Windows.Forms.Button
    Friend WithEvents bt8 As System.Windows.Forms.Button
    Friend WithEvents bt9 As System.Windows.Forms.Button
    Friend WithEvents bt0 As System.Windows.Forms.Button
    Friend WithEvents btPunto As System.Windows.Forms.Button
    Friend WithEvents BtSigno As System.Windows.Forms.Button
    Friend WithEvents BtSuma As System.Windows.Forms.Button
    Friend WithEvents BtResta As System.Windows.Forms.Button
    Friend WithEvents BtMultiplica As System.Windows.Forms.Button
    Friend WithEvents BtDivide As System.Windows.Forms.Button
    Friend WithEvents btTanto As System.Windows.Forms.Button
    Friend WithEvents BtIgual As System.Windows.Forms.Button
    Friend WithEvents BtSqrt As System.Windows.Forms.Button
    Friend WithEvents BtCuadrado As System.Windows.Forms.Button
    Friend WithEvents BtRetro As System.Windows.Forms.Button
    Friend WithEvents TxtPantalla As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BtMR As System.Windows.Forms.Button
    Friend WithEvents BtMC As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BtC = New System.Windows.Forms.Button()
        Me.bt2 = New System.Windows.Forms.Button()
        Me.bt3 = New System.Windows.Forms.Button()
        Me.bt4 = New System.Windows.Forms.Button()
        Me.bt5 = New System.Windows.Forms.Button()
        Me.bt6 = New System.Windows.Forms.Button()
        Me.bt7 = New System.Windows.Forms.Button()
        Me.Bt1 = New System.Windows.Forms.Button()
        Me.bt8 = New System.Windows.Forms.Button()
        Me.bt9 = New System.Windows.Forms.Button()
        Me.bt0 = New System.Windows.Forms.Button()
        Me.btPunto = New System.Windows.Forms.Button()
        Me.BtSigno = New System.Windows.Forms.Button()
        Me.BtSuma = New System.Windows.Forms.Button()
        Me.BtResta = New System.Windows.Forms.Button()
        Me.BtMultiplica = New System.Windows.Forms.Button()
        Me.BtDivide = New System.Windows.Forms.Button()
        Me.btTanto = New System.Windows.Forms.Button()
        Me.BtIgual = New System.Windows.Forms.Button()
        Me.BtSqrt = New System.Windows.Forms.Button()
        Me.BtCuadrado = New System.Windows.Forms.Button()
        Me.BtRetro = New System.Windows.Forms.Button()
        Me.TxtPantalla = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BtMR = New System.Windows.Forms.Button()
        Me.BtMC = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BtC
        '
        Me.BtC.CausesValidation = False
        Me.BtC.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtC.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtC.ForeColor = System.Drawing.Color.Red
        Me.BtC.Location = New System.Drawing.Point(256, 89)
        Me.BtC.Name = "BtC"
        Me.BtC.Size = New System.Drawing.Size(112, 59)
        Me.BtC.TabIndex = 43
        Me.BtC.TabStop = False
        Me.BtC.Text = "CE"
        '
        'bt2
        '
        Me.bt2.CausesValidation = False
        Me.bt2.Cursor = System.Windows.Forms.Cursors.Default
        Me.bt2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt2.ForeColor = System.Drawing.Color.Blue
        Me.bt2.Location = New System.Drawing.Point(176, 310)
        Me.bt2.Name = "bt2"
        Me.bt2.Size = New System.Drawing.Size(64, 59)
        Me.bt2.TabIndex = 23
        Me.bt2.TabStop = False
        Me.bt2.Text = "2"
        '
        'bt3
        '
        Me.bt3.CausesValidation = False
        Me.bt3.Cursor = System.Windows.Forms.Cursors.Default
        Me.bt3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt3.ForeColor = System.Drawing.Color.Blue
        Me.bt3.Location = New System.Drawing.Point(256, 310)
        Me.bt3.Name = "bt3"
        Me.bt3.Size = New System.Drawing.Size(64, 59)
        Me.bt3.TabIndex = 24
        Me.bt3.TabStop = False
        Me.bt3.Text = "3"
        '
        'bt4
        '
        Me.bt4.CausesValidation = False
        Me.bt4.Cursor = System.Windows.Forms.Cursors.Default
        Me.bt4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt4.ForeColor = System.Drawing.Color.Blue
        Me.bt4.Location = New System.Drawing.Point(96, 236)
        Me.bt4.Name = "bt4"
        Me.bt4.Size = New System.Drawing.Size(64, 59)
        Me.bt4.TabIndex = 25
        Me.bt4.TabStop = False
        Me.bt4.Text = "4"
        '
        'bt5
        '
        Me.bt5.CausesValidation = False
        Me.bt5.Cursor = System.Windows.Forms.Cursors.Default
        Me.bt5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt5.ForeColor = System.Drawing.Color.Blue
        Me.bt5.Location = New System.Drawing.Point(176, 236)
        Me.bt5.Name = "bt5"
        Me.bt5.Size = New System.Drawing.Size(64, 59)
        Me.bt5.TabIndex = 26
        Me.bt5.TabStop = False
        Me.bt5.Text = "5"
        '
        'bt6
        '
        Me.bt6.CausesValidation = False
        Me.bt6.Cursor = System.Windows.Forms.Cursors.Default
        Me.bt6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt6.ForeColor = System.Drawing.Color.Blue
        Me.bt6.Location = New System.Drawing.Point(256, 236)
        Me.bt6.Name = "bt6"
        Me.bt6.Size = New System.Drawing.Size(64, 59)
        Me.bt6.TabIndex = 27
        Me.bt6.TabStop = False
        Me.bt6.Text = "6"
        '
        'bt7
        '
        Me.bt7.CausesValidation = False
        Me.bt7.Cursor = System.Windows.Forms.Cursors.Default
        Me.bt7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt7.ForeColor = System.Drawing.Color.Blue
        Me.bt7.Location = New System.Drawing.Point(96, 162)
        Me.bt7.Name = "bt7"
        Me.bt7.Size = New System.Drawing.Size(64, 60)
        Me.bt7.TabIndex = 28
        Me.bt7.TabStop = False
        Me.bt7.Text = "7"
        '
        'Bt1
        '
        Me.Bt1.CausesValidation = False
        Me.Bt1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Bt1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Bt1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt1.ForeColor = System.Drawing.Color.Blue
        Me.Bt1.Location = New System.Drawing.Point(96, 310)
        Me.Bt1.Name = "Bt1"
        Me.Bt1.Size = New System.Drawing.Size(64, 59)
        Me.Bt1.TabIndex = 22
        Me.Bt1.TabStop = False
        Me.Bt1.Text = "1"
        '
        'bt8
        '
        Me.bt8.CausesValidation = False
        Me.bt8.Cursor = System.Windows.Forms.Cursors.Default
        Me.bt8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt8.ForeColor = System.Drawing.Color.Blue
        Me.bt8.Location = New System.Drawing.Point(176, 162)
        Me.bt8.Name = "bt8"
        Me.bt8.Size = New System.Drawing.Size(64, 60)
        Me.bt8.TabIndex = 29
        Me.bt8.TabStop = False
        Me.bt8.Text = "8"
        '
        'bt9
        '
        Me.bt9.CausesValidation = False
        Me.bt9.Cursor = System.Windows.Forms.Cursors.Default
        Me.bt9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt9.ForeColor = System.Drawing.Color.Blue
        Me.bt9.Location = New System.Drawing.Point(256, 162)
        Me.bt9.Name = "bt9"
        Me.bt9.Size = New System.Drawing.Size(64, 60)
        Me.bt9.TabIndex = 30
        Me.bt9.TabStop = False
        Me.bt9.Text = "9"
        '
        'bt0
        '
        Me.bt0.CausesValidation = False
        Me.bt0.Cursor = System.Windows.Forms.Cursors.Default
        Me.bt0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.bt0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt0.ForeColor = System.Drawing.Color.Blue
        Me.bt0.Location = New System.Drawing.Point(96, 384)
        Me.bt0.Name = "bt0"
        Me.bt0.Size = New System.Drawing.Size(64, 59)
        Me.bt0.TabIndex = 31
        Me.bt0.TabStop = False
        Me.bt0.Text = "0"
        '
        'btPunto
        '
        Me.btPunto.CausesValidation = False
        Me.btPunto.Cursor = System.Windows.Forms.Cursors.Default
        Me.btPunto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btPunto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPunto.ForeColor = System.Drawing.Color.Blue
        Me.btPunto.Location = New System.Drawing.Point(256, 384)
        Me.btPunto.Name = "btPunto"
        Me.btPunto.Size = New System.Drawing.Size(64, 59)
        Me.btPunto.TabIndex = 32
        Me.btPunto.TabStop = False
        Me.btPunto.Text = ","
        '
        'BtSigno
        '
        Me.BtSigno.CausesValidation = False
        Me.BtSigno.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtSigno.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtSigno.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtSigno.ForeColor = System.Drawing.Color.Blue
        Me.BtSigno.Location = New System.Drawing.Point(176, 384)
        Me.BtSigno.Name = "BtSigno"
        Me.BtSigno.Size = New System.Drawing.Size(64, 59)
        Me.BtSigno.TabIndex = 33
        Me.BtSigno.TabStop = False
        Me.BtSigno.Text = "+/-"
        '
        'BtSuma
        '
        Me.BtSuma.CausesValidation = False
        Me.BtSuma.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtSuma.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtSuma.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtSuma.ForeColor = System.Drawing.Color.Red
        Me.BtSuma.Location = New System.Drawing.Point(336, 384)
        Me.BtSuma.Name = "BtSuma"
        Me.BtSuma.Size = New System.Drawing.Size(64, 59)
        Me.BtSuma.TabIndex = 34
        Me.BtSuma.TabStop = False
        Me.BtSuma.Text = "+"
        '
        'BtResta
        '
        Me.BtResta.CausesValidation = False
        Me.BtResta.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtResta.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtResta.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtResta.ForeColor = System.Drawing.Color.Red
        Me.BtResta.Location = New System.Drawing.Point(336, 310)
        Me.BtResta.Name = "BtResta"
        Me.BtResta.Size = New System.Drawing.Size(64, 59)
        Me.BtResta.TabIndex = 35
        Me.BtResta.TabStop = False
        Me.BtResta.Text = "-"
        '
        'BtMultiplica
        '
        Me.BtMultiplica.CausesValidation = False
        Me.BtMultiplica.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtMultiplica.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtMultiplica.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMultiplica.ForeColor = System.Drawing.Color.Red
        Me.BtMultiplica.Location = New System.Drawing.Point(336, 236)
        Me.BtMultiplica.Name = "BtMultiplica"
        Me.BtMultiplica.Size = New System.Drawing.Size(64, 59)
        Me.BtMultiplica.TabIndex = 36
        Me.BtMultiplica.TabStop = False
        Me.BtMultiplica.Text = "*"
        '
        'BtDivide
        '
        Me.BtDivide.CausesValidation = False
        Me.BtDivide.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtDivide.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtDivide.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtDivide.ForeColor = System.Drawing.Color.Red
        Me.BtDivide.Location = New System.Drawing.Point(336, 162)
        Me.BtDivide.Name = "BtDivide"
        Me.BtDivide.Size = New System.Drawing.Size(64, 60)
        Me.BtDivide.TabIndex = 37
        Me.BtDivide.TabStop = False
        Me.BtDivide.Text = "/"
        '
        'btTanto
        '
        Me.btTanto.CausesValidation = False
        Me.btTanto.Cursor = System.Windows.Forms.Cursors.Default
        Me.btTanto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btTanto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btTanto.ForeColor = System.Drawing.Color.Blue
        Me.btTanto.Location = New System.Drawing.Point(416, 236)
        Me.btTanto.Name = "btTanto"
        Me.btTanto.Size = New System.Drawing.Size(80, 59)
        Me.btTanto.TabIndex = 38
        Me.btTanto.TabStop = False
        Me.btTanto.Text = "%"
        '
        'BtIgual
        '
        Me.BtIgual.CausesValidation = False
        Me.BtIgual.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtIgual.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtIgual.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtIgual.ForeColor = System.Drawing.Color.Red
        Me.BtIgual.Location = New System.Drawing.Point(416, 384)
        Me.BtIgual.Name = "BtIgual"
        Me.BtIgual.Size = New System.Drawing.Size(80, 59)
        Me.BtIgual.TabIndex = 39
        Me.BtIgual.TabStop = False
        Me.BtIgual.Text = "="
        '
        'BtSqrt
        '
        Me.BtSqrt.CausesValidation = False
        Me.BtSqrt.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtSqrt.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtSqrt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtSqrt.ForeColor = System.Drawing.Color.Blue
        Me.BtSqrt.Location = New System.Drawing.Point(416, 162)
        Me.BtSqrt.Name = "BtSqrt"
        Me.BtSqrt.Size = New System.Drawing.Size(80, 60)
        Me.BtSqrt.TabIndex = 40
        Me.BtSqrt.TabStop = False
        Me.BtSqrt.Text = "sqrt"
        '
        'BtCuadrado
        '
        Me.BtCuadrado.CausesValidation = False
        Me.BtCuadrado.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtCuadrado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtCuadrado.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtCuadrado.ForeColor = System.Drawing.Color.Blue
        Me.BtCuadrado.Location = New System.Drawing.Point(416, 310)
        Me.BtCuadrado.Name = "BtCuadrado"
        Me.BtCuadrado.Size = New System.Drawing.Size(80, 59)
        Me.BtCuadrado.TabIndex = 41
        Me.BtCuadrado.TabStop = False
        Me.BtCuadrado.Text = "pow"
        '
        'BtRetro
        '
        Me.BtRetro.CausesValidation = False
        Me.BtRetro.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtRetro.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtRetro.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtRetro.ForeColor = System.Drawing.Color.Red
        Me.BtRetro.Location = New System.Drawing.Point(96, 89)
        Me.BtRetro.Name = "BtRetro"
        Me.BtRetro.Size = New System.Drawing.Size(144, 59)
        Me.BtRetro.TabIndex = 42
        Me.BtRetro.TabStop = False
        Me.BtRetro.Text = "Retroceso"
        '
        'TxtPantalla
        '
        Me.TxtPantalla.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPantalla.Location = New System.Drawing.Point(16, 15)
        Me.TxtPantalla.MaxLength = 12
        Me.TxtPantalla.Name = "TxtPantalla"
        Me.TxtPantalla.Size = New System.Drawing.Size(480, 44)
        Me.TxtPantalla.TabIndex = 44
        Me.TxtPantalla.TabStop = False
        Me.TxtPantalla.Text = "0,"
        Me.TxtPantalla.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtPantalla.WordWrap = False
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.CausesValidation = False
        Me.Panel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.Location = New System.Drawing.Point(16, 89)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(64, 59)
        Me.Panel4.TabIndex = 45
        '
        'Button1
        '
        Me.Button1.CausesValidation = False
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(384, 89)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 59)
        Me.Button1.TabIndex = 46
        Me.Button1.TabStop = False
        Me.Button1.Text = "C"
        '
        'BtMR
        '
        Me.BtMR.CausesValidation = False
        Me.BtMR.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtMR.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtMR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMR.ForeColor = System.Drawing.Color.Red
        Me.BtMR.Location = New System.Drawing.Point(16, 236)
        Me.BtMR.Name = "BtMR"
        Me.BtMR.Size = New System.Drawing.Size(72, 59)
        Me.BtMR.TabIndex = 48
        Me.BtMR.TabStop = False
        Me.BtMR.Text = "MR"
        '
        'BtMC
        '
        Me.BtMC.CausesValidation = False
        Me.BtMC.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtMC.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtMC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMC.ForeColor = System.Drawing.Color.Red
        Me.BtMC.Location = New System.Drawing.Point(16, 162)
        Me.BtMC.Name = "BtMC"
        Me.BtMC.Size = New System.Drawing.Size(72, 60)
        Me.BtMC.TabIndex = 49
        Me.BtMC.TabStop = False
        Me.BtMC.Text = "MC"
        '
        'Button2
        '
        Me.Button2.CausesValidation = False
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(16, 310)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(72, 59)
        Me.Button2.TabIndex = 50
        Me.Button2.TabStop = False
        Me.Button2.Text = "MS"
        '
        'Button3
        '
        Me.Button3.CausesValidation = False
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(16, 384)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(72, 59)
        Me.Button3.TabIndex = 51
        Me.Button3.TabStop = False
        Me.Button3.Text = "M+"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(192.0!, 192.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(521, 471)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.BtMR)
        Me.Controls.Add(Me.BtMC)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.TxtPantalla)
        Me.Controls.Add(Me.BtC)
        Me.Controls.Add(Me.bt2)
        Me.Controls.Add(Me.bt3)
        Me.Controls.Add(Me.bt4)
        Me.Controls.Add(Me.bt5)
        Me.Controls.Add(Me.bt6)
        Me.Controls.Add(Me.bt7)
        Me.Controls.Add(Me.Bt1)
        Me.Controls.Add(Me.bt8)
        Me.Controls.Add(Me.bt9)
        Me.Controls.Add(Me.bt0)
        Me.Controls.Add(Me.btPunto)
        Me.Controls.Add(Me.BtSigno)
        Me.Controls.Add(Me.BtSuma)
        Me.Controls.Add(Me.BtResta)
        Me.Controls.Add(Me.BtMultiplica)
        Me.Controls.Add(Me.BtDivide)
        Me.Controls.Add(Me.btTanto)
        Me.Controls.Add(Me.BtIgual)
        Me.Controls.Add(Me.BtSqrt)
        Me.Controls.Add(Me.BtCuadrado)
        Me.Controls.Add(Me.BtRetro)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Calculadora"
        Me.ResumeLayout(False)

    End Sub
End Class
