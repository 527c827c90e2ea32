<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents PictFoto As System.Windows.Forms.PictureBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Bt1 = New System.Windows.Forms.Button()
        Me.Bt2 = New System.Windows.Forms.Button()
        Me.Bt3 = New System.Windows.Forms.Button()
        Me.Bt4 = New System.Windows.Forms.Button()
        Me.Bt5 = New System.Windows.Forms.Button()
        Me.Bt6 = New System.Windows.Forms.Button()
        Me.Bt7 = New System.Windows.Forms.Button()
        Me.Bt8 = New System.Windows.Forms.Button()
        Me.Bt9 = New System.Windows.Forms.Button()
        Me.Bt0 = New System.Windows.Forms.Button()
        Me.BtSigno = New System.Windows.Forms.Button()
        Me.BtPunto = New System.Windows.Forms.Button()
        Me.BtSuma = New System.Windows.Forms.Button()
        Me.BtResta = New System.Windows.Forms.Button()
        Me.BtMultiplica = New System.Windows.Forms.Button()
        Me.BtDivide = New System.Windows.Forms.Button()
        Me.BtCuadrado = New System.Windows.Forms.Button()
        Me.BtSqrt = New System.Windows.Forms.Button()
        Me.BtIgual = New System.Windows.Forms.Button()
        Me.BtApagado = New System.Windows.Forms.Button()
        Me.BtAcero = New System.Windows.Forms.Button()
        Me.TextboxPantalla = New System.Windows.Forms.TextBox()
        Me.BtMC = New System.Windows.Forms.Button()
        Me.BtMS = New System.Windows.Forms.Button()
        Me.BtMR = New System.Windows.Forms.Button()
        Me.BtRetro = New System.Windows.Forms.Button()
        Me.PictFoto = New System.Windows.Forms.PictureBox()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuCalculadora = New System.Windows.Forms.MenuItem()
        Me.MenuSalir = New System.Windows.Forms.MenuItem()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BtC = New System.Windows.Forms.Button()
        Me.Pn3 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Pn4 = New System.Windows.Forms.Panel()
        Me.TxtHora = New System.Windows.Forms.TextBox()
        Me.Pn5 = New System.Windows.Forms.Panel()
        CType(Me.PictFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bt1
        '
        Me.Bt1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Bt1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Bt1.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt1.Location = New System.Drawing.Point(9, 8)
        Me.Bt1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bt1.Name = "Bt1"
        Me.Bt1.Size = New System.Drawing.Size(36, 33)
        Me.Bt1.TabIndex = 1
        Me.Bt1.TabStop = False
        Me.Bt1.Text = "1"
        '
        'Bt2
        '
        Me.Bt2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Bt2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Bt2.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt2.Location = New System.Drawing.Point(54, 8)
        Me.Bt2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bt2.Name = "Bt2"
        Me.Bt2.Size = New System.Drawing.Size(36, 33)
        Me.Bt2.TabIndex = 2
        Me.Bt2.TabStop = False
        Me.Bt2.Text = "2"
        '
        'Bt3
        '
        Me.Bt3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Bt3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Bt3.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt3.Location = New System.Drawing.Point(99, 8)
        Me.Bt3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bt3.Name = "Bt3"
        Me.Bt3.Size = New System.Drawing.Size(36, 33)
        Me.Bt3.TabIndex = 3
        Me.Bt3.TabStop = False
        Me.Bt3.Text = "3"
        '
        'Bt4
        '
        Me.Bt4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Bt4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Bt4.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt4.Location = New System.Drawing.Point(144, 8)
        Me.Bt4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bt4.Name = "Bt4"
        Me.Bt4.Size = New System.Drawing.Size(36, 33)
        Me.Bt4.TabIndex = 4
        Me.Bt4.TabStop = False
        Me.Bt4.Text = "4"
        '
        'Bt5
        '
        Me.Bt5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Bt5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Bt5.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt5.Location = New System.Drawing.Point(189, 8)
        Me.Bt5.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bt5.Name = "Bt5"
        Me.Bt5.Size = New System.Drawing.Size(36, 33)
        Me.Bt5.TabIndex = 5
        Me.Bt5.TabStop = False
        Me.Bt5.Text = "5"
        '
        'Bt6
        '
        Me.Bt6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Bt6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Bt6.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt6.Location = New System.Drawing.Point(9, 50)
        Me.Bt6.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bt6.Name = "Bt6"
        Me.Bt6.Size = New System.Drawing.Size(36, 33)
        Me.Bt6.TabIndex = 7
        Me.Bt6.TabStop = False
        Me.Bt6.Text = "6"
        '
        'Bt7
        '
        Me.Bt7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Bt7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Bt7.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt7.Location = New System.Drawing.Point(54, 50)
        Me.Bt7.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bt7.Name = "Bt7"
        Me.Bt7.Size = New System.Drawing.Size(36, 33)
        Me.Bt7.TabIndex = 8
        Me.Bt7.TabStop = False
        Me.Bt7.Text = "7"
        '
        'Bt8
        '
        Me.Bt8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Bt8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Bt8.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt8.Location = New System.Drawing.Point(99, 50)
        Me.Bt8.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bt8.Name = "Bt8"
        Me.Bt8.Size = New System.Drawing.Size(36, 33)
        Me.Bt8.TabIndex = 9
        Me.Bt8.TabStop = False
        Me.Bt8.Text = "8"
        '
        'Bt9
        '
        Me.Bt9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Bt9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Bt9.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt9.Location = New System.Drawing.Point(144, 50)
        Me.Bt9.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bt9.Name = "Bt9"
        Me.Bt9.Size = New System.Drawing.Size(36, 33)
        Me.Bt9.TabIndex = 10
        Me.Bt9.TabStop = False
        Me.Bt9.Text = "9"
        '
        'Bt0
        '
        Me.Bt0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Bt0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Bt0.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt0.Location = New System.Drawing.Point(189, 50)
        Me.Bt0.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Bt0.Name = "Bt0"
        Me.Bt0.Size = New System.Drawing.Size(36, 33)
        Me.Bt0.TabIndex = 11
        Me.Bt0.TabStop = False
        Me.Bt0.Text = "0"
        '
        'BtSigno
        '
        Me.BtSigno.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtSigno.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtSigno.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtSigno.Location = New System.Drawing.Point(189, 91)
        Me.BtSigno.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.BtSigno.Name = "BtSigno"
        Me.BtSigno.Size = New System.Drawing.Size(36, 34)
        Me.BtSigno.TabIndex = 17
        Me.BtSigno.TabStop = False
        Me.BtSigno.Text = "+/-"
        '
        'BtPunto
        '
        Me.BtPunto.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtPunto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtPunto.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtPunto.Location = New System.Drawing.Point(234, 50)
        Me.BtPunto.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.BtPunto.Name = "BtPunto"
        Me.BtPunto.Size = New System.Drawing.Size(36, 33)
        Me.BtPunto.TabIndex = 12
        Me.BtPunto.TabStop = False
        Me.BtPunto.Text = ","
        '
        'BtSuma
        '
        Me.BtSuma.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtSuma.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtSuma.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtSuma.Location = New System.Drawing.Point(9, 91)
        Me.BtSuma.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.BtSuma.Name = "BtSuma"
        Me.BtSuma.Size = New System.Drawing.Size(36, 34)
        Me.BtSuma.TabIndex = 13
        Me.BtSuma.TabStop = False
        Me.BtSuma.Text = "+"
        '
        'BtResta
        '
        Me.BtResta.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtResta.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtResta.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtResta.Location = New System.Drawing.Point(54, 91)
        Me.BtResta.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.BtResta.Name = "BtResta"
        Me.BtResta.Size = New System.Drawing.Size(36, 34)
        Me.BtResta.TabIndex = 14
        Me.BtResta.TabStop = False
        Me.BtResta.Text = "-"
        '
        'BtMultiplica
        '
        Me.BtMultiplica.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtMultiplica.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtMultiplica.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMultiplica.Location = New System.Drawing.Point(99, 91)
        Me.BtMultiplica.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.BtMultiplica.Name = "BtMultiplica"
        Me.BtMultiplica.Size = New System.Drawing.Size(36, 34)
        Me.BtMultiplica.TabIndex = 15
        Me.BtMultiplica.TabStop = False
        Me.BtMultiplica.Text = "*"
        '
        'BtDivide
        '
        Me.BtDivide.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtDivide.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtDivide.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtDivide.Location = New System.Drawing.Point(144, 91)
        Me.BtDivide.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.BtDivide.Name = "BtDivide"
        Me.BtDivide.Size = New System.Drawing.Size(36, 34)
        Me.BtDivide.TabIndex = 16
        Me.BtDivide.TabStop = False
        Me.BtDivide.Text = "/"
        '
        'BtCuadrado
        '
        Me.BtCuadrado.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtCuadrado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtCuadrado.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtCuadrado.Location = New System.Drawing.Point(63, 133)
        Me.BtCuadrado.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.BtCuadrado.Name = "BtCuadrado"
        Me.BtCuadrado.Size = New System.Drawing.Size(45, 33)
        Me.BtCuadrado.TabIndex = 20
        Me.BtCuadrado.TabStop = False
        Me.BtCuadrado.Text = "Pow"
        '
        'BtSqrt
        '
        Me.BtSqrt.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtSqrt.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtSqrt.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtSqrt.Location = New System.Drawing.Point(9, 133)
        Me.BtSqrt.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.BtSqrt.Name = "BtSqrt"
        Me.BtSqrt.Size = New System.Drawing.Size(45, 33)
        Me.BtSqrt.TabIndex = 19
        Me.BtSqrt.TabStop = False
        Me.BtSqrt.Text = "Sqrt"
        '
        'BtIgual
        '
        Me.BtIgual.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtIgual.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtIgual.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtIgual.Location = New System.Drawing.Point(234, 133)
        Me.BtIgual.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.BtIgual.Name = "BtIgual"
        Me.BtIgual.Size = New System.Drawing.Size(36, 33)
        Me.BtIgual.TabIndex = 0
        Me.BtIgual.TabStop = False
        Me.BtIgual.Text = "="
        '
        'BtApagado
        '
        Me.BtApagado.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtApagado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtApagado.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtApagado.Location = New System.Drawing.Point(360, 8)
        Me.BtApagado.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.BtApagado.Name = "BtApagado"
        Me.BtApagado.Size = New System.Drawing.Size(180, 33)
        Me.BtApagado.TabIndex = 1
        Me.BtApagado.TabStop = False
        Me.BtApagado.Text = "Salir del programa"
        '
        'BtAcero
        '
        Me.BtAcero.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtAcero.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtAcero.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtAcero.Location = New System.Drawing.Point(216, 8)
        Me.BtAcero.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.BtAcero.Name = "BtAcero"
        Me.BtAcero.Size = New System.Drawing.Size(135, 33)
        Me.BtAcero.TabIndex = 0
        Me.BtAcero.TabStop = False
        Me.BtAcero.Text = "Poner a cero"
        '
        'TextboxPantalla
        '
        Me.TextboxPantalla.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextboxPantalla.Location = New System.Drawing.Point(9, 8)
        Me.TextboxPantalla.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TextboxPantalla.MaxLength = 12
        Me.TextboxPantalla.Name = "TextboxPantalla"
        Me.TextboxPantalla.Size = New System.Drawing.Size(281, 33)
        Me.TextboxPantalla.TabIndex = 0
        Me.TextboxPantalla.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextboxPantalla.WordWrap = False
        '
        'BtMC
        '
        Me.BtMC.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtMC.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtMC.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMC.Location = New System.Drawing.Point(117, 8)
        Me.BtMC.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.BtMC.Name = "BtMC"
        Me.BtMC.Size = New System.Drawing.Size(45, 33)
        Me.BtMC.TabIndex = 4
        Me.BtMC.TabStop = False
        Me.BtMC.Text = "MC"
        '
        'BtMS
        '
        Me.BtMS.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtMS.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtMS.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMS.Location = New System.Drawing.Point(9, 8)
        Me.BtMS.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.BtMS.Name = "BtMS"
        Me.BtMS.Size = New System.Drawing.Size(45, 33)
        Me.BtMS.TabIndex = 2
        Me.BtMS.TabStop = False
        Me.BtMS.Text = "MS"
        '
        'BtMR
        '
        Me.BtMR.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtMR.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtMR.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtMR.Location = New System.Drawing.Point(63, 8)
        Me.BtMR.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.BtMR.Name = "BtMR"
        Me.BtMR.Size = New System.Drawing.Size(45, 33)
        Me.BtMR.TabIndex = 3
        Me.BtMR.TabStop = False
        Me.BtMR.Text = "MR"
        '
        'BtRetro
        '
        Me.BtRetro.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtRetro.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtRetro.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtRetro.Location = New System.Drawing.Point(117, 133)
        Me.BtRetro.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.BtRetro.Name = "BtRetro"
        Me.BtRetro.Size = New System.Drawing.Size(108, 33)
        Me.BtRetro.TabIndex = 21
        Me.BtRetro.TabStop = False
        Me.BtRetro.Text = "Retroceso"
        '
        'PictFoto
        '
        Me.PictFoto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictFoto.Image = CType(resources.GetObject("PictFoto.Image"), System.Drawing.Image)
        Me.PictFoto.Location = New System.Drawing.Point(324, 50)
        Me.PictFoto.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.PictFoto.Name = "PictFoto"
        Me.PictFoto.Size = New System.Drawing.Size(236, 176)
        Me.PictFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictFoto.TabIndex = 24
        Me.PictFoto.TabStop = False
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuCalculadora, Me.MenuSalir})
        '
        'MenuCalculadora
        '
        Me.MenuCalculadora.Index = 0
        Me.MenuCalculadora.Text = "Diseño Calculadora de Windows"
        '
        'MenuSalir
        '
        Me.MenuSalir.Index = 1
        Me.MenuSalir.Text = "Salir del programa"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.BtC)
        Me.Panel2.Controls.Add(Me.Bt2)
        Me.Panel2.Controls.Add(Me.Bt3)
        Me.Panel2.Controls.Add(Me.Bt4)
        Me.Panel2.Controls.Add(Me.Bt5)
        Me.Panel2.Controls.Add(Me.Bt6)
        Me.Panel2.Controls.Add(Me.Bt7)
        Me.Panel2.Controls.Add(Me.Bt1)
        Me.Panel2.Controls.Add(Me.Bt8)
        Me.Panel2.Controls.Add(Me.Bt9)
        Me.Panel2.Controls.Add(Me.Bt0)
        Me.Panel2.Controls.Add(Me.BtSigno)
        Me.Panel2.Controls.Add(Me.BtSuma)
        Me.Panel2.Controls.Add(Me.BtResta)
        Me.Panel2.Controls.Add(Me.BtMultiplica)
        Me.Panel2.Controls.Add(Me.BtDivide)
        Me.Panel2.Controls.Add(Me.BtIgual)
        Me.Panel2.Controls.Add(Me.BtSqrt)
        Me.Panel2.Controls.Add(Me.BtCuadrado)
        Me.Panel2.Controls.Add(Me.BtRetro)
        Me.Panel2.Controls.Add(Me.Pn3)
        Me.Panel2.Controls.Add(Me.BtPunto)
        Me.Panel2.Location = New System.Drawing.Point(9, 50)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(281, 176)
        Me.Panel2.TabIndex = 1
        '
        'BtC
        '
        Me.BtC.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtC.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtC.Font = New System.Drawing.Font("Arial", 10.125!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtC.Location = New System.Drawing.Point(234, 91)
        Me.BtC.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.BtC.Name = "BtC"
        Me.BtC.Size = New System.Drawing.Size(36, 34)
        Me.BtC.TabIndex = 18
        Me.BtC.TabStop = False
        Me.BtC.Text = "C"
        '
        'Pn3
        '
        Me.Pn3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pn3.Location = New System.Drawing.Point(234, 8)
        Me.Pn3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Pn3.Name = "Pn3"
        Me.Pn3.Size = New System.Drawing.Size(38, 35)
        Me.Pn3.TabIndex = 6
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.BtMR)
        Me.Panel1.Controls.Add(Me.BtMS)
        Me.Panel1.Controls.Add(Me.Pn4)
        Me.Panel1.Controls.Add(Me.BtAcero)
        Me.Panel1.Controls.Add(Me.BtApagado)
        Me.Panel1.Controls.Add(Me.BtMC)
        Me.Panel1.Location = New System.Drawing.Point(9, 233)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(551, 51)
        Me.Panel1.TabIndex = 2
        '
        'Pn4
        '
        Me.Pn4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pn4.Location = New System.Drawing.Point(171, 8)
        Me.Pn4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Pn4.Name = "Pn4"
        Me.Pn4.Size = New System.Drawing.Size(38, 35)
        Me.Pn4.TabIndex = 5
        '
        'TxtHora
        '
        Me.TxtHora.BackColor = System.Drawing.SystemColors.Control
        Me.TxtHora.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtHora.Cursor = System.Windows.Forms.Cursors.Default
        Me.TxtHora.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtHora.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TxtHora.Location = New System.Drawing.Point(297, 17)
        Me.TxtHora.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TxtHora.Name = "TxtHora"
        Me.TxtHora.ReadOnly = True
        Me.TxtHora.Size = New System.Drawing.Size(261, 17)
        Me.TxtHora.TabIndex = 1
        Me.TxtHora.TabStop = False
        Me.TxtHora.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtHora.WordWrap = False
        '
        'Pn5
        '
        Me.Pn5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pn5.Location = New System.Drawing.Point(297, 50)
        Me.Pn5.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Pn5.Name = "Pn5"
        Me.Pn5.Size = New System.Drawing.Size(20, 176)
        Me.Pn5.TabIndex = 25
        '
        'Form1
        '
        Me.AcceptButton = Me.BtIgual
        Me.AutoScaleDimensions = New System.Drawing.SizeF(108.0!, 108.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(569, 295)
        Me.Controls.Add(Me.Pn5)
        Me.Controls.Add(Me.TxtHora)
        Me.Controls.Add(Me.PictFoto)
        Me.Controls.Add(Me.TextboxPantalla)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calculadora"
        CType(Me.PictFoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bt1 As System.Windows.Forms.Button
    Friend WithEvents Bt2 As System.Windows.Forms.Button
    Friend WithEvents Bt3 As System.Windows.Forms.Button
    Friend WithEvents Bt4 As System.Windows.Forms.Button
    Friend WithEvents Bt5 As System.Windows.Forms.Button
    Friend WithEvents Bt6 As System.Windows.Forms.Button
    Friend WithEvents Bt7 As System.Windows.Forms.Button
    Friend WithEvents Bt8 As System.Windows.Forms.Button
    Friend WithEvents Bt9 As System.Windows.Forms.Button
    Friend WithEvents Bt0 As System.Windows.Forms.Button
    Friend WithEvents BtSigno As System.Windows.Forms.Button
    Friend WithEvents BtPunto As System.Windows.Forms.Button
    Friend WithEvents BtSuma As System.Windows.Forms.Button
    Friend WithEvents BtResta As System.Windows.Forms.Button
    Friend WithEvents BtMultiplica As System.Windows.Forms.Button
    Friend WithEvents BtDivide As System.Windows.Forms.Button
    Friend WithEvents BtCuadrado As System.Windows.Forms.Button
    Friend WithEvents BtIgual As System.Windows.Forms.Button
    Friend WithEvents BtApagado As System.Windows.Forms.Button
    Friend WithEvents BtMC As System.Windows.Forms.Button
    Friend WithEvents BtMS As System.Windows.Forms.Button
    Friend WithEvents BtMR As System.Windows.Forms.Button
    Friend WithEvents BtRetro As System.Windows.Forms.Button
    Friend WithEvents MenuSalir As System.Windows.Forms.MenuItem
    Friend WithEvents BtAcero As System.Windows.Forms.Button
    Friend WithEvents TextboxPantalla As System.Windows.Forms.TextBox
    Friend WithEvents BtSqrt As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Pn4 As System.Windows.Forms.Panel
    Friend WithEvents TxtHora As System.Windows.Forms.TextBox
    Friend WithEvents BtC As System.Windows.Forms.Button
    Friend WithEvents Pn3 As System.Windows.Forms.Panel
    Friend WithEvents MenuCalculadora As System.Windows.Forms.MenuItem
    Friend WithEvents Pn5 As System.Windows.Forms.Panel

End Class
