<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class moddipdip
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(moddipdip))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ArchivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EdiciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CargarModeloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VerModeloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GuardarModeloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnexosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResistividadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CargaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AyudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.AcercaDeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AsistenteSHibToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AsistenteDipDipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.AcercaDeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me._openFileDialog = New System.Windows.Forms.OpenFileDialog
        Me._saveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.rutacarg = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rutares = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cargmax = New System.Windows.Forms.TextBox
        Me.cargmin = New System.Windows.Forms.TextBox
        Me.ResistivityMaxBox = New System.Windows.Forms.TextBox
        Me.ResistivityMinBox = New System.Windows.Forms.TextBox
        Me.area1 = New System.Windows.Forms.PictureBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.colorip = New System.Windows.Forms.PictureBox
        Me.colorres = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.area2 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ElectrodeANorthBox = New System.Windows.Forms.TextBox
        Me.ElectrodeBNorthBox = New System.Windows.Forms.TextBox
        Me.ElectrodeAEastBox = New System.Windows.Forms.TextBox
        Me.ElectrodeBEastBox = New System.Windows.Forms.TextBox
        Me.ElectrodeAZBox = New System.Windows.Forms.TextBox
        Me.ElectrodeBZBox = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.CommentsBox = New System.Windows.Forms.TextBox
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.area1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.colorip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colorres, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.area2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivoToolStripMenuItem, Me.AnexosToolStripMenuItem, Me.AyudaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(655, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ArchivoToolStripMenuItem
        '
        Me.ArchivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EdiciónToolStripMenuItem, Me.CargarModeloToolStripMenuItem, Me.VerModeloToolStripMenuItem, Me.GuardarModeloToolStripMenuItem, Me.ToolStripMenuItem1, Me.SalirToolStripMenuItem})
        Me.ArchivoToolStripMenuItem.Name = "ArchivoToolStripMenuItem"
        Me.ArchivoToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.ArchivoToolStripMenuItem.Text = "&Archivo"
        '
        'EdiciónToolStripMenuItem
        '
        Me.EdiciónToolStripMenuItem.Name = "EdiciónToolStripMenuItem"
        Me.EdiciónToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.EdiciónToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.EdiciónToolStripMenuItem.Text = "Edición"
        '
        'CargarModeloToolStripMenuItem
        '
        Me.CargarModeloToolStripMenuItem.Name = "CargarModeloToolStripMenuItem"
        Me.CargarModeloToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CargarModeloToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.CargarModeloToolStripMenuItem.Text = "Cargar Modelo"
        '
        'VerModeloToolStripMenuItem
        '
        Me.VerModeloToolStripMenuItem.Name = "VerModeloToolStripMenuItem"
        Me.VerModeloToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.VerModeloToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.VerModeloToolStripMenuItem.Text = "Ver Modelo"
        '
        'GuardarModeloToolStripMenuItem
        '
        Me.GuardarModeloToolStripMenuItem.Name = "GuardarModeloToolStripMenuItem"
        Me.GuardarModeloToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.GuardarModeloToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.GuardarModeloToolStripMenuItem.Text = "Guardar Modelo"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(199, 6)
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SalirToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.SalirToolStripMenuItem.Text = "Salir"
        '
        'AnexosToolStripMenuItem
        '
        Me.AnexosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResistividadToolStripMenuItem, Me.CargaToolStripMenuItem})
        Me.AnexosToolStripMenuItem.Name = "AnexosToolStripMenuItem"
        Me.AnexosToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.AnexosToolStripMenuItem.Text = "Ane&xos"
        '
        'ResistividadToolStripMenuItem
        '
        Me.ResistividadToolStripMenuItem.Name = "ResistividadToolStripMenuItem"
        Me.ResistividadToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.ResistividadToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.ResistividadToolStripMenuItem.Text = "Resistividad"
        '
        'CargaToolStripMenuItem
        '
        Me.CargaToolStripMenuItem.Name = "CargaToolStripMenuItem"
        Me.CargaToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.CargaToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.CargaToolStripMenuItem.Text = "Cargabilidad"
        '
        'AyudaToolStripMenuItem
        '
        Me.AyudaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManualToolStripMenuItem, Me.ToolStripMenuItem3, Me.AcercaDeToolStripMenuItem, Me.AsistenteSHibToolStripMenuItem, Me.AsistenteDipDipToolStripMenuItem, Me.ToolStripMenuItem4, Me.AcercaDeToolStripMenuItem1})
        Me.AyudaToolStripMenuItem.Name = "AyudaToolStripMenuItem"
        Me.AyudaToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.AyudaToolStripMenuItem.Text = "A&yuda"
        '
        'ManualToolStripMenuItem
        '
        Me.ManualToolStripMenuItem.Name = "ManualToolStripMenuItem"
        Me.ManualToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.ManualToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ManualToolStripMenuItem.Text = "Ayuda OnLine"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(186, 6)
        '
        'AcercaDeToolStripMenuItem
        '
        Me.AcercaDeToolStripMenuItem.Name = "AcercaDeToolStripMenuItem"
        Me.AcercaDeToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AcercaDeToolStripMenuItem.Text = "Asistente SEV"
        '
        'AsistenteSHibToolStripMenuItem
        '
        Me.AsistenteSHibToolStripMenuItem.Name = "AsistenteSHibToolStripMenuItem"
        Me.AsistenteSHibToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AsistenteSHibToolStripMenuItem.Text = "Asistente SHib"
        '
        'AsistenteDipDipToolStripMenuItem
        '
        Me.AsistenteDipDipToolStripMenuItem.Name = "AsistenteDipDipToolStripMenuItem"
        Me.AsistenteDipDipToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AsistenteDipDipToolStripMenuItem.Text = "Asistente DipDip"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(186, 6)
        '
        'AcercaDeToolStripMenuItem1
        '
        Me.AcercaDeToolStripMenuItem1.Name = "AcercaDeToolStripMenuItem1"
        Me.AcercaDeToolStripMenuItem1.Size = New System.Drawing.Size(189, 22)
        Me.AcercaDeToolStripMenuItem1.Text = "Acerca de..."
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(503, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(145, 513)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(78, 480)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(53, 23)
        Me.Button8.TabIndex = 6
        Me.Button8.Text = "&Finalizar"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(8, 480)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(57, 23)
        Me.Button7.TabIndex = 5
        Me.Button7.Text = "&Principal"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(16, 442)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(113, 23)
        Me.Button6.TabIndex = 4
        Me.Button6.Text = "A&sistente de Interp"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(29, 413)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(90, 23)
        Me.Button5.TabIndex = 3
        Me.Button5.Text = "&Dibujar Modelo"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rutacarg)
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 300)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(132, 105)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Efecto IP"
        '
        'rutacarg
        '
        Me.rutacarg.Enabled = False
        Me.rutacarg.Location = New System.Drawing.Point(10, 49)
        Me.rutacarg.Multiline = True
        Me.rutacarg.Name = "rutacarg"
        Me.rutacarg.Size = New System.Drawing.Size(114, 45)
        Me.rutacarg.TabIndex = 1
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(16, 20)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 23)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "Ca&rgar IP"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rutares)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 185)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(132, 105)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Resistividad"
        '
        'rutares
        '
        Me.rutares.Enabled = False
        Me.rutares.Location = New System.Drawing.Point(10, 49)
        Me.rutares.Multiline = True
        Me.rutares.Name = "rutares"
        Me.rutares.Size = New System.Drawing.Size(114, 45)
        Me.rutares.TabIndex = 1
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(16, 20)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(100, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "&Cargar Res"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.cargmax)
        Me.GroupBox2.Controls.Add(Me.cargmin)
        Me.GroupBox2.Controls.Add(Me.ResistivityMaxBox)
        Me.GroupBox2.Controls.Add(Me.ResistivityMinBox)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(132, 149)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Escala"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(32, 115)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Ac&eptar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "IP máx:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "IP mín:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Res máx:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Res mín:"
        '
        'cargmax
        '
        Me.cargmax.Location = New System.Drawing.Point(61, 85)
        Me.cargmax.Name = "cargmax"
        Me.cargmax.Size = New System.Drawing.Size(63, 20)
        Me.cargmax.TabIndex = 3
        Me.cargmax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cargmin
        '
        Me.cargmin.Location = New System.Drawing.Point(61, 65)
        Me.cargmin.Name = "cargmin"
        Me.cargmin.Size = New System.Drawing.Size(63, 20)
        Me.cargmin.TabIndex = 2
        Me.cargmin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ResistivityMaxBox
        '
        Me.ResistivityMaxBox.Location = New System.Drawing.Point(61, 39)
        Me.ResistivityMaxBox.Name = "ResistivityMaxBox"
        Me.ResistivityMaxBox.Size = New System.Drawing.Size(63, 20)
        Me.ResistivityMaxBox.TabIndex = 1
        Me.ResistivityMaxBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ResistivityMinBox
        '
        Me.ResistivityMinBox.Location = New System.Drawing.Point(61, 19)
        Me.ResistivityMinBox.Name = "ResistivityMinBox"
        Me.ResistivityMinBox.Size = New System.Drawing.Size(63, 20)
        Me.ResistivityMinBox.TabIndex = 0
        Me.ResistivityMinBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'area1
        '
        Me.area1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.area1.Location = New System.Drawing.Point(10, 50)
        Me.area1.Name = "area1"
        Me.area1.Size = New System.Drawing.Size(328, 133)
        Me.area1.TabIndex = 3
        Me.area1.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.colorip)
        Me.GroupBox5.Controls.Add(Me.colorres)
        Me.GroupBox5.Location = New System.Drawing.Point(355, 35)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(142, 370)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Escala"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 200)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Efecto IP"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(107, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Resistividad (Ohm*m)"
        '
        'colorip
        '
        Me.colorip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.colorip.Location = New System.Drawing.Point(6, 218)
        Me.colorip.Name = "colorip"
        Me.colorip.Size = New System.Drawing.Size(130, 145)
        Me.colorip.TabIndex = 7
        Me.colorip.TabStop = False
        '
        'colorres
        '
        Me.colorres.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.colorres.Location = New System.Drawing.Point(6, 36)
        Me.colorres.Name = "colorres"
        Me.colorres.Size = New System.Drawing.Size(130, 145)
        Me.colorres.TabIndex = 6
        Me.colorres.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Resistividad"
        '
        'area2
        '
        Me.area2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.area2.Location = New System.Drawing.Point(10, 272)
        Me.area2.Name = "area2"
        Me.area2.Size = New System.Drawing.Size(328, 133)
        Me.area2.TabIndex = 7
        Me.area2.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 255)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(51, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Efecto IP"
        '
        'ElectrodeANorthBox
        '
        Me.ElectrodeANorthBox.Location = New System.Drawing.Point(38, 205)
        Me.ElectrodeANorthBox.Name = "ElectrodeANorthBox"
        Me.ElectrodeANorthBox.Size = New System.Drawing.Size(81, 20)
        Me.ElectrodeANorthBox.TabIndex = 9
        Me.ElectrodeANorthBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElectrodeBNorthBox
        '
        Me.ElectrodeBNorthBox.Location = New System.Drawing.Point(38, 225)
        Me.ElectrodeBNorthBox.Name = "ElectrodeBNorthBox"
        Me.ElectrodeBNorthBox.Size = New System.Drawing.Size(81, 20)
        Me.ElectrodeBNorthBox.TabIndex = 10
        Me.ElectrodeBNorthBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElectrodeAEastBox
        '
        Me.ElectrodeAEastBox.Location = New System.Drawing.Point(135, 205)
        Me.ElectrodeAEastBox.Name = "ElectrodeAEastBox"
        Me.ElectrodeAEastBox.Size = New System.Drawing.Size(81, 20)
        Me.ElectrodeAEastBox.TabIndex = 11
        Me.ElectrodeAEastBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElectrodeBEastBox
        '
        Me.ElectrodeBEastBox.Location = New System.Drawing.Point(135, 225)
        Me.ElectrodeBEastBox.Name = "ElectrodeBEastBox"
        Me.ElectrodeBEastBox.Size = New System.Drawing.Size(81, 20)
        Me.ElectrodeBEastBox.TabIndex = 12
        Me.ElectrodeBEastBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElectrodeAZBox
        '
        Me.ElectrodeAZBox.Location = New System.Drawing.Point(232, 205)
        Me.ElectrodeAZBox.Name = "ElectrodeAZBox"
        Me.ElectrodeAZBox.Size = New System.Drawing.Size(81, 20)
        Me.ElectrodeAZBox.TabIndex = 13
        Me.ElectrodeAZBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ElectrodeBZBox
        '
        Me.ElectrodeBZBox.Location = New System.Drawing.Point(232, 225)
        Me.ElectrodeBZBox.Name = "ElectrodeBZBox"
        Me.ElectrodeBZBox.Size = New System.Drawing.Size(81, 20)
        Me.ElectrodeBZBox.TabIndex = 14
        Me.ElectrodeBZBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(15, 208)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "A:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(15, 232)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(17, 13)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "B:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(63, 189)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(33, 13)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Norte"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(160, 189)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 13)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Este"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(266, 189)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 13)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "Z"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(12, 422)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(103, 17)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "Comentarios:"
        '
        'CommentsBox
        '
        Me.CommentsBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommentsBox.Location = New System.Drawing.Point(10, 445)
        Me.CommentsBox.Multiline = True
        Me.CommentsBox.Name = "CommentsBox"
        Me.CommentsBox.Size = New System.Drawing.Size(481, 97)
        Me.CommentsBox.TabIndex = 21
        '
        'moddipdip
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(655, 551)
        Me.Controls.Add(Me.CommentsBox)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ElectrodeBZBox)
        Me.Controls.Add(Me.ElectrodeAZBox)
        Me.Controls.Add(Me.ElectrodeBEastBox)
        Me.Controls.Add(Me.ElectrodeAEastBox)
        Me.Controls.Add(Me.ElectrodeBNorthBox)
        Me.Controls.Add(Me.ElectrodeANorthBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.area2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.area1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(671, 590)
        Me.MinimumSize = New System.Drawing.Size(671, 590)
        Me.Name = "moddipdip"
        Me.Text = "Modelo Dipolo Dipolo"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.area1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.colorip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colorres, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.area2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ArchivoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EdiciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CargarModeloToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerModeloToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuardarModeloToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SalirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnexosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResistividadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AyudaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AcercaDeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AsistenteSHibToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AsistenteDipDipToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AcercaDeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CargaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _openFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents _saveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents area1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cargmax As System.Windows.Forms.TextBox
    Friend WithEvents cargmin As System.Windows.Forms.TextBox
    Friend WithEvents ResistivityMaxBox As System.Windows.Forms.TextBox
    Friend WithEvents ResistivityMinBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rutacarg As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents rutares As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents colorip As System.Windows.Forms.PictureBox
    Friend WithEvents colorres As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents area2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ElectrodeANorthBox As System.Windows.Forms.TextBox
    Friend WithEvents ElectrodeBNorthBox As System.Windows.Forms.TextBox
    Friend WithEvents ElectrodeAEastBox As System.Windows.Forms.TextBox
    Friend WithEvents ElectrodeBEastBox As System.Windows.Forms.TextBox
    Friend WithEvents ElectrodeAZBox As System.Windows.Forms.TextBox
    Friend WithEvents ElectrodeBZBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CommentsBox As System.Windows.Forms.TextBox
End Class
