<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CargabForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CargabForm))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ArchivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EdiciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CargarModeloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VerModeloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GuardarModeloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnexosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VerTablaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.CargabilidadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DipDipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InformeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AyudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.AcercaDeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AsistenteSHibToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AsistenteDipDipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.AcercaDeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.area3 = New System.Windows.Forms.PictureBox
        Me._modelNameBox = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me._openFileDialog = New System.Windows.Forms.OpenFileDialog
        Me._saveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.Button4 = New System.Windows.Forms.Button
        Me.textarchres = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.textarchip = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.conf2 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me._thicknessLayer2Box = New System.Windows.Forms.TextBox
        Me._thicknessLayer1Box = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me._rhoLayer2Box = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me._rhoLayer1Box = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me._wennerRadio = New System.Windows.Forms.RadioButton
        Me._schlumbergerRadio = New System.Windows.Forms.RadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.conf3 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me._ipLayer2Box = New System.Windows.Forms.TextBox
        Me._ipLayer1Box = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.area3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArchivoToolStripMenuItem, Me.AnexosToolStripMenuItem, Me.AyudaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(743, 24)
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
        Me.AnexosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VerTablaToolStripMenuItem, Me.ToolStripMenuItem2, Me.CargabilidadToolStripMenuItem, Me.DipDipToolStripMenuItem, Me.InformeToolStripMenuItem})
        Me.AnexosToolStripMenuItem.Name = "AnexosToolStripMenuItem"
        Me.AnexosToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.AnexosToolStripMenuItem.Text = "Ane&xos"
        '
        'VerTablaToolStripMenuItem
        '
        Me.VerTablaToolStripMenuItem.Name = "VerTablaToolStripMenuItem"
        Me.VerTablaToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.VerTablaToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.VerTablaToolStripMenuItem.Text = "Ver Tabla"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(174, 6)
        '
        'CargabilidadToolStripMenuItem
        '
        Me.CargabilidadToolStripMenuItem.Name = "CargabilidadToolStripMenuItem"
        Me.CargabilidadToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.CargabilidadToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.CargabilidadToolStripMenuItem.Text = "Resistividad"
        '
        'DipDipToolStripMenuItem
        '
        Me.DipDipToolStripMenuItem.Name = "DipDipToolStripMenuItem"
        Me.DipDipToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DipDipToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.DipDipToolStripMenuItem.Text = "Dip Dip"
        '
        'InformeToolStripMenuItem
        '
        Me.InformeToolStripMenuItem.Name = "InformeToolStripMenuItem"
        Me.InformeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.InformeToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.InformeToolStripMenuItem.Text = "Informe"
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
        Me.AcercaDeToolStripMenuItem1.Text = "Acerca de"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.resip
        Me.PictureBox1.Location = New System.Drawing.Point(44, 36)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(193, 50)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'area3
        '
        Me.area3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.area3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.area3.Location = New System.Drawing.Point(12, 92)
        Me.area3.MaximumSize = New System.Drawing.Size(267, 353)
        Me.area3.MinimumSize = New System.Drawing.Size(267, 353)
        Me.area3.Name = "area3"
        Me.area3.Size = New System.Drawing.Size(267, 353)
        Me.area3.TabIndex = 4
        Me.area3.TabStop = False
        '
        '_modelNameBox
        '
        Me._modelNameBox.Enabled = False
        Me._modelNameBox.Location = New System.Drawing.Point(12, 454)
        Me._modelNameBox.Name = "_modelNameBox"
        Me._modelNameBox.Size = New System.Drawing.Size(267, 20)
        Me._modelNameBox.TabIndex = 5
        Me._modelNameBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(437, 452)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(60, 23)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "&Principal"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(549, 452)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(60, 23)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "&Finalizar"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(318, 39)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "&Resistividad:"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'textarchres
        '
        Me.textarchres.Enabled = False
        Me.textarchres.Location = New System.Drawing.Point(399, 39)
        Me.textarchres.Multiline = True
        Me.textarchres.Name = "textarchres"
        Me.textarchres.Size = New System.Drawing.Size(257, 35)
        Me.textarchres.TabIndex = 10
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(662, 39)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(69, 23)
        Me.Button5.TabIndex = 11
        Me.Button5.Text = "Cargar Re&s"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'textarchip
        '
        Me.textarchip.Enabled = False
        Me.textarchip.Location = New System.Drawing.Point(399, 80)
        Me.textarchip.Multiline = True
        Me.textarchip.Name = "textarchip"
        Me.textarchip.Size = New System.Drawing.Size(257, 35)
        Me.textarchip.TabIndex = 12
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(318, 80)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 13
        Me.Button6.Text = "&Cargabilidad"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(662, 80)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(69, 23)
        Me.Button7.TabIndex = 14
        Me.Button7.Text = "Cargar &IP"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(417, 130)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(80, 23)
        Me.Button8.TabIndex = 15
        Me.Button8.Text = "Modelar R&ho"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(547, 130)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 16
        Me.Button9.Text = "&Modelar IP"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(417, 159)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(80, 23)
        Me.Button10.TabIndex = 17
        Me.Button10.Text = "&Limpiar"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(514, 159)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(142, 23)
        Me.Button11.TabIndex = 18
        Me.Button11.Text = "Asistente de Interpretación"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.conf2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(308, 216)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(423, 110)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Rho"
        '
        'conf2
        '
        Me.conf2.Enabled = False
        Me.conf2.Location = New System.Drawing.Point(311, 55)
        Me.conf2.Name = "conf2"
        Me.conf2.Size = New System.Drawing.Size(100, 20)
        Me.conf2.TabIndex = 3
        Me.conf2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(318, 36)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Confiabilidad (%)"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me._thicknessLayer2Box)
        Me.GroupBox3.Controls.Add(Me._thicknessLayer1Box)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me._rhoLayer2Box)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me._rhoLayer1Box)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Location = New System.Drawing.Point(131, 20)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(158, 81)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Modelo de Rho"
        '
        '_thicknessLayer2Box
        '
        Me._thicknessLayer2Box.Enabled = False
        Me._thicknessLayer2Box.Location = New System.Drawing.Point(89, 55)
        Me._thicknessLayer2Box.Name = "_thicknessLayer2Box"
        Me._thicknessLayer2Box.Size = New System.Drawing.Size(57, 20)
        Me._thicknessLayer2Box.TabIndex = 7
        Me._thicknessLayer2Box.Text = "Infinito"
        Me._thicknessLayer2Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_thicknessLayer1Box
        '
        Me._thicknessLayer1Box.Location = New System.Drawing.Point(89, 32)
        Me._thicknessLayer1Box.Name = "_thicknessLayer1Box"
        Me._thicknessLayer1Box.Size = New System.Drawing.Size(57, 20)
        Me._thicknessLayer1Box.TabIndex = 6
        Me._thicknessLayer1Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(107, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "h"
        '
        '_rhoLayer2Box
        '
        Me._rhoLayer2Box.Location = New System.Drawing.Point(26, 55)
        Me._rhoLayer2Box.Name = "_rhoLayer2Box"
        Me._rhoLayer2Box.Size = New System.Drawing.Size(57, 20)
        Me._rhoLayer2Box.TabIndex = 4
        Me._rhoLayer2Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(45, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Rho"
        '
        '_rhoLayer1Box
        '
        Me._rhoLayer1Box.Location = New System.Drawing.Point(26, 32)
        Me._rhoLayer1Box.Name = "_rhoLayer1Box"
        Me._rhoLayer1Box.Size = New System.Drawing.Size(57, 20)
        Me._rhoLayer1Box.TabIndex = 2
        Me._rhoLayer1Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me._wennerRadio)
        Me.GroupBox2.Controls.Add(Me._schlumbergerRadio)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 26)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(100, 69)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Modalidad"
        '
        '_wennerRadio
        '
        Me._wennerRadio.AutoSize = True
        Me._wennerRadio.Location = New System.Drawing.Point(7, 43)
        Me._wennerRadio.Name = "_wennerRadio"
        Me._wennerRadio.Size = New System.Drawing.Size(63, 17)
        Me._wennerRadio.TabIndex = 1
        Me._wennerRadio.TabStop = True
        Me._wennerRadio.Text = "Wenner"
        Me._wennerRadio.UseVisualStyleBackColor = True
        '
        '_schlumbergerRadio
        '
        Me._schlumbergerRadio.AutoSize = True
        Me._schlumbergerRadio.Checked = True
        Me._schlumbergerRadio.Location = New System.Drawing.Point(7, 20)
        Me._schlumbergerRadio.Name = "_schlumbergerRadio"
        Me._schlumbergerRadio.Size = New System.Drawing.Size(90, 17)
        Me._schlumbergerRadio.TabIndex = 0
        Me._schlumbergerRadio.TabStop = True
        Me._schlumbergerRadio.Text = "Schlumberger"
        Me._schlumbergerRadio.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.conf3)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me._ipLayer2Box)
        Me.GroupBox4.Controls.Add(Me._ipLayer1Box)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Location = New System.Drawing.Point(411, 343)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(231, 89)
        Me.GroupBox4.TabIndex = 20
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "IP"
        '
        'conf3
        '
        Me.conf3.Enabled = False
        Me.conf3.Location = New System.Drawing.Point(123, 48)
        Me.conf3.Name = "conf3"
        Me.conf3.Size = New System.Drawing.Size(100, 20)
        Me.conf3.TabIndex = 6
        Me.conf3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 63)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "2"
        '
        '_ipLayer2Box
        '
        Me._ipLayer2Box.Location = New System.Drawing.Point(29, 63)
        Me._ipLayer2Box.Name = "_ipLayer2Box"
        Me._ipLayer2Box.Size = New System.Drawing.Size(57, 20)
        Me._ipLayer2Box.TabIndex = 4
        Me._ipLayer2Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_ipLayer1Box
        '
        Me._ipLayer1Box.Location = New System.Drawing.Point(29, 37)
        Me._ipLayer1Box.Name = "_ipLayer1Box"
        Me._ipLayer1Box.Size = New System.Drawing.Size(57, 20)
        Me._ipLayer1Box.TabIndex = 3
        Me._ipLayer1Box.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(132, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Confiabilidad (%)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(26, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Cargabilidad"
        '
        'CargabForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(743, 486)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.textarchip)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.textarchres)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me._modelNameBox)
        Me.Controls.Add(Me.area3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(759, 525)
        Me.MinimumSize = New System.Drawing.Size(759, 525)
        Me.Name = "CargabForm"
        Me.Text = "Cargabilidad"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.area3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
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
    Friend WithEvents VerTablaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CargabilidadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DipDipToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AyudaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AcercaDeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AsistenteSHibToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AsistenteDipDipToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AcercaDeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents area3 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents _openFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents _saveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents textarchres As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents textarchip As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents _wennerRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _schlumbergerRadio As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents _thicknessLayer2Box As System.Windows.Forms.TextBox
    Friend WithEvents _thicknessLayer1Box As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents _rhoLayer2Box As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents _rhoLayer1Box As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents conf2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents conf3 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents _ipLayer2Box As System.Windows.Forms.TextBox
    Friend WithEvents _ipLayer1Box As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents _modelNameBox As System.Windows.Forms.TextBox
End Class
