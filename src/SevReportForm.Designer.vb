<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SevReportForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SevReportForm))
        Me._openFileDialog = New System.Windows.Forms.OpenFileDialog
        Me._saveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ProjectBox = New System.Windows.Forms.TextBox
        Me.FileBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TagBox = New System.Windows.Forms.TextBox
        Me.SevBox = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.AltitudeBox = New System.Windows.Forms.TextBox
        Me.EastBox = New System.Windows.Forms.TextBox
        Me.norte = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.ncapas = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.arreglo = New System.Windows.Forms.TextBox
        Me.origendatos = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.ThicknessBox23 = New System.Windows.Forms.TextBox
        Me.ThicknessBox22 = New System.Windows.Forms.TextBox
        Me.ThicknessBox21 = New System.Windows.Forms.TextBox
        Me.ThicknessBox20 = New System.Windows.Forms.TextBox
        Me.ThicknessBox19 = New System.Windows.Forms.TextBox
        Me.ThicknessBox18 = New System.Windows.Forms.TextBox
        Me.ThicknessBox17 = New System.Windows.Forms.TextBox
        Me.ThicknessBox16 = New System.Windows.Forms.TextBox
        Me.ThicknessBox15 = New System.Windows.Forms.TextBox
        Me.ThicknessBox14 = New System.Windows.Forms.TextBox
        Me.ThicknessBox13 = New System.Windows.Forms.TextBox
        Me.ThicknessBox12 = New System.Windows.Forms.TextBox
        Me.ThicknessBox11 = New System.Windows.Forms.TextBox
        Me.ThicknessBox10 = New System.Windows.Forms.TextBox
        Me.ResistivityBox23 = New System.Windows.Forms.TextBox
        Me.ResistivityBox22 = New System.Windows.Forms.TextBox
        Me.ResistivityBox21 = New System.Windows.Forms.TextBox
        Me.ResistivityBox20 = New System.Windows.Forms.TextBox
        Me.ResistivityBox19 = New System.Windows.Forms.TextBox
        Me.ResistivityBox18 = New System.Windows.Forms.TextBox
        Me.ResistivityBox17 = New System.Windows.Forms.TextBox
        Me.ResistivityBox16 = New System.Windows.Forms.TextBox
        Me.ResistivityBox15 = New System.Windows.Forms.TextBox
        Me.ResistivityBox14 = New System.Windows.Forms.TextBox
        Me.ResistivityBox13 = New System.Windows.Forms.TextBox
        Me.ResistivityBox12 = New System.Windows.Forms.TextBox
        Me.ResistivityBox11 = New System.Windows.Forms.TextBox
        Me.ResistivityBox10 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.DirectoryEntry1 = New System.DirectoryServices.DirectoryEntry
        Me.Label32 = New System.Windows.Forms.Label
        Me.CommentsBox = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.corteres = New System.Windows.Forms.PictureBox
        Me.grafores = New System.Windows.Forms.PictureBox
        Me.infores = New System.Windows.Forms.PictureBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.corteres, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grafores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(549, 201)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 36)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Cargar &Modelo"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(549, 252)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 38)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "Cargar &Informe"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(549, 313)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 37)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "&Guardar Informe"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(549, 367)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "&Volver"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Location = New System.Drawing.Point(32, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "PROYECTO:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label2.Location = New System.Drawing.Point(43, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "ARCHIVO:"
        '
        'ProjectBox
        '
        Me.ProjectBox.Location = New System.Drawing.Point(101, 20)
        Me.ProjectBox.Name = "ProjectBox"
        Me.ProjectBox.Size = New System.Drawing.Size(422, 20)
        Me.ProjectBox.TabIndex = 9
        '
        'FileBox
        '
        Me.FileBox.Location = New System.Drawing.Point(101, 45)
        Me.FileBox.Name = "FileBox"
        Me.FileBox.Size = New System.Drawing.Size(308, 20)
        Me.FileBox.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(37, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "ETIQUETA:"
        '
        'TagBox
        '
        Me.TagBox.Location = New System.Drawing.Point(101, 73)
        Me.TagBox.Name = "TagBox"
        Me.TagBox.Size = New System.Drawing.Size(308, 20)
        Me.TagBox.TabIndex = 12
        '
        'SevBox
        '
        Me.SevBox.Location = New System.Drawing.Point(101, 109)
        Me.SevBox.Name = "SevBox"
        Me.SevBox.Size = New System.Drawing.Size(157, 20)
        Me.SevBox.TabIndex = 13
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GroupBox1.Controls.Add(Me.AltitudeBox)
        Me.GroupBox1.Controls.Add(Me.EastBox)
        Me.GroupBox1.Controls.Add(Me.norte)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(264, 109)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(145, 153)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Coordenadas:"
        '
        'AltitudeBox
        '
        Me.AltitudeBox.Location = New System.Drawing.Point(6, 118)
        Me.AltitudeBox.Name = "AltitudeBox"
        Me.AltitudeBox.Size = New System.Drawing.Size(132, 20)
        Me.AltitudeBox.TabIndex = 5
        '
        'EastBox
        '
        Me.EastBox.Location = New System.Drawing.Point(7, 76)
        Me.EastBox.Name = "EastBox"
        Me.EastBox.Size = New System.Drawing.Size(132, 20)
        Me.EastBox.TabIndex = 4
        '
        'norte
        '
        Me.norte.Location = New System.Drawing.Point(7, 37)
        Me.norte.Name = "norte"
        Me.norte.Size = New System.Drawing.Size(132, 20)
        Me.norte.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 102)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Altitud:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Este:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Norte:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(56, 111)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 18)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "SEV:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label8.Location = New System.Drawing.Point(63, 138)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Son:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label9.Location = New System.Drawing.Point(128, 138)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "estratos"
        '
        'ncapas
        '
        Me.ncapas.Location = New System.Drawing.Point(98, 135)
        Me.ncapas.Name = "ncapas"
        Me.ncapas.Size = New System.Drawing.Size(24, 20)
        Me.ncapas.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label10.Location = New System.Drawing.Point(56, 169)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Arreglo:"
        '
        'arreglo
        '
        Me.arreglo.Location = New System.Drawing.Point(98, 166)
        Me.arreglo.Name = "arreglo"
        Me.arreglo.Size = New System.Drawing.Size(130, 20)
        Me.arreglo.TabIndex = 20
        '
        'origendatos
        '
        Me.origendatos.Enabled = False
        Me.origendatos.Location = New System.Drawing.Point(26, 169)
        Me.origendatos.Name = "origendatos"
        Me.origendatos.Size = New System.Drawing.Size(24, 20)
        Me.origendatos.TabIndex = 21
        Me.origendatos.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label11.Location = New System.Drawing.Point(23, 213)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 13)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "100K"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label12.Location = New System.Drawing.Point(43, 381)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "1"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label13.Location = New System.Drawing.Point(179, 381)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(26, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "10K"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(23, 234)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(30, 13)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Rho"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(136, 381)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(36, 13)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "AB/2"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.ThicknessBox23)
        Me.GroupBox2.Controls.Add(Me.ThicknessBox22)
        Me.GroupBox2.Controls.Add(Me.ThicknessBox21)
        Me.GroupBox2.Controls.Add(Me.ThicknessBox20)
        Me.GroupBox2.Controls.Add(Me.ThicknessBox19)
        Me.GroupBox2.Controls.Add(Me.ThicknessBox18)
        Me.GroupBox2.Controls.Add(Me.ThicknessBox17)
        Me.GroupBox2.Controls.Add(Me.ThicknessBox16)
        Me.GroupBox2.Controls.Add(Me.ThicknessBox15)
        Me.GroupBox2.Controls.Add(Me.ThicknessBox14)
        Me.GroupBox2.Controls.Add(Me.ThicknessBox13)
        Me.GroupBox2.Controls.Add(Me.ThicknessBox12)
        Me.GroupBox2.Controls.Add(Me.ThicknessBox11)
        Me.GroupBox2.Controls.Add(Me.ThicknessBox10)
        Me.GroupBox2.Controls.Add(Me.ResistivityBox23)
        Me.GroupBox2.Controls.Add(Me.ResistivityBox22)
        Me.GroupBox2.Controls.Add(Me.ResistivityBox21)
        Me.GroupBox2.Controls.Add(Me.ResistivityBox20)
        Me.GroupBox2.Controls.Add(Me.ResistivityBox19)
        Me.GroupBox2.Controls.Add(Me.ResistivityBox18)
        Me.GroupBox2.Controls.Add(Me.ResistivityBox17)
        Me.GroupBox2.Controls.Add(Me.ResistivityBox16)
        Me.GroupBox2.Controls.Add(Me.ResistivityBox15)
        Me.GroupBox2.Controls.Add(Me.ResistivityBox14)
        Me.GroupBox2.Controls.Add(Me.ResistivityBox13)
        Me.GroupBox2.Controls.Add(Me.ResistivityBox12)
        Me.GroupBox2.Controls.Add(Me.ResistivityBox11)
        Me.GroupBox2.Controls.Add(Me.ResistivityBox10)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Location = New System.Drawing.Point(264, 279)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(145, 335)
        Me.GroupBox2.TabIndex = 27
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Modelo"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(3, 302)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 13)
        Me.Label31.TabIndex = 34
        Me.Label31.Text = "14"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(3, 282)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(19, 13)
        Me.Label30.TabIndex = 34
        Me.Label30.Text = "13"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(3, 262)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(19, 13)
        Me.Label29.TabIndex = 34
        Me.Label29.Text = "12"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(3, 243)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(19, 13)
        Me.Label28.TabIndex = 35
        Me.Label28.Text = "11"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(3, 226)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(19, 13)
        Me.Label27.TabIndex = 33
        Me.Label27.Text = "10"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 206)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(13, 13)
        Me.Label26.TabIndex = 33
        Me.Label26.Text = "9"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(6, 186)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 13)
        Me.Label25.TabIndex = 33
        Me.Label25.Text = "8"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 166)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(13, 13)
        Me.Label24.TabIndex = 33
        Me.Label24.Text = "7"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(6, 146)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(13, 13)
        Me.Label23.TabIndex = 33
        Me.Label23.Text = "6"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 122)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(13, 13)
        Me.Label22.TabIndex = 34
        Me.Label22.Text = "5"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 102)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 13)
        Me.Label21.TabIndex = 33
        Me.Label21.Text = "4"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 82)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 13)
        Me.Label20.TabIndex = 32
        Me.Label20.Text = "3"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 64)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 13)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "2"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 44)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 13)
        Me.Label18.TabIndex = 30
        Me.Label18.Text = "1"
        '
        'ThicknessBox23
        '
        Me.ThicknessBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThicknessBox23.Location = New System.Drawing.Point(85, 299)
        Me.ThicknessBox23.Name = "ThicknessBox23"
        Me.ThicknessBox23.Size = New System.Drawing.Size(48, 20)
        Me.ThicknessBox23.TabIndex = 29
        Me.ThicknessBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ThicknessBox22
        '
        Me.ThicknessBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThicknessBox22.Location = New System.Drawing.Point(85, 279)
        Me.ThicknessBox22.Name = "ThicknessBox22"
        Me.ThicknessBox22.Size = New System.Drawing.Size(48, 20)
        Me.ThicknessBox22.TabIndex = 28
        Me.ThicknessBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ThicknessBox21
        '
        Me.ThicknessBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThicknessBox21.Location = New System.Drawing.Point(85, 259)
        Me.ThicknessBox21.Name = "ThicknessBox21"
        Me.ThicknessBox21.Size = New System.Drawing.Size(48, 20)
        Me.ThicknessBox21.TabIndex = 27
        Me.ThicknessBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ThicknessBox20
        '
        Me.ThicknessBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThicknessBox20.Location = New System.Drawing.Point(85, 239)
        Me.ThicknessBox20.Name = "ThicknessBox20"
        Me.ThicknessBox20.Size = New System.Drawing.Size(48, 20)
        Me.ThicknessBox20.TabIndex = 26
        Me.ThicknessBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ThicknessBox19
        '
        Me.ThicknessBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThicknessBox19.Location = New System.Drawing.Point(85, 219)
        Me.ThicknessBox19.Name = "ThicknessBox19"
        Me.ThicknessBox19.Size = New System.Drawing.Size(48, 20)
        Me.ThicknessBox19.TabIndex = 25
        Me.ThicknessBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ThicknessBox18
        '
        Me.ThicknessBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThicknessBox18.Location = New System.Drawing.Point(85, 199)
        Me.ThicknessBox18.Name = "ThicknessBox18"
        Me.ThicknessBox18.Size = New System.Drawing.Size(48, 20)
        Me.ThicknessBox18.TabIndex = 24
        Me.ThicknessBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ThicknessBox17
        '
        Me.ThicknessBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThicknessBox17.Location = New System.Drawing.Point(85, 179)
        Me.ThicknessBox17.Name = "ThicknessBox17"
        Me.ThicknessBox17.Size = New System.Drawing.Size(48, 20)
        Me.ThicknessBox17.TabIndex = 23
        Me.ThicknessBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ThicknessBox16
        '
        Me.ThicknessBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThicknessBox16.Location = New System.Drawing.Point(85, 159)
        Me.ThicknessBox16.Name = "ThicknessBox16"
        Me.ThicknessBox16.Size = New System.Drawing.Size(48, 20)
        Me.ThicknessBox16.TabIndex = 22
        Me.ThicknessBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ThicknessBox15
        '
        Me.ThicknessBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThicknessBox15.Location = New System.Drawing.Point(85, 139)
        Me.ThicknessBox15.Name = "ThicknessBox15"
        Me.ThicknessBox15.Size = New System.Drawing.Size(48, 20)
        Me.ThicknessBox15.TabIndex = 21
        Me.ThicknessBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ThicknessBox14
        '
        Me.ThicknessBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThicknessBox14.Location = New System.Drawing.Point(85, 119)
        Me.ThicknessBox14.Name = "ThicknessBox14"
        Me.ThicknessBox14.Size = New System.Drawing.Size(48, 20)
        Me.ThicknessBox14.TabIndex = 20
        Me.ThicknessBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ThicknessBox13
        '
        Me.ThicknessBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThicknessBox13.Location = New System.Drawing.Point(85, 99)
        Me.ThicknessBox13.Name = "ThicknessBox13"
        Me.ThicknessBox13.Size = New System.Drawing.Size(48, 20)
        Me.ThicknessBox13.TabIndex = 19
        Me.ThicknessBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ThicknessBox12
        '
        Me.ThicknessBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThicknessBox12.Location = New System.Drawing.Point(85, 79)
        Me.ThicknessBox12.Name = "ThicknessBox12"
        Me.ThicknessBox12.Size = New System.Drawing.Size(48, 20)
        Me.ThicknessBox12.TabIndex = 18
        Me.ThicknessBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ThicknessBox11
        '
        Me.ThicknessBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThicknessBox11.Location = New System.Drawing.Point(85, 61)
        Me.ThicknessBox11.Name = "ThicknessBox11"
        Me.ThicknessBox11.Size = New System.Drawing.Size(48, 20)
        Me.ThicknessBox11.TabIndex = 17
        Me.ThicknessBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ThicknessBox10
        '
        Me.ThicknessBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThicknessBox10.Location = New System.Drawing.Point(85, 41)
        Me.ThicknessBox10.Name = "ThicknessBox10"
        Me.ThicknessBox10.Size = New System.Drawing.Size(48, 20)
        Me.ThicknessBox10.TabIndex = 16
        Me.ThicknessBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ResistivityBox23
        '
        Me.ResistivityBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistivityBox23.Location = New System.Drawing.Point(22, 299)
        Me.ResistivityBox23.Name = "ResistivityBox23"
        Me.ResistivityBox23.Size = New System.Drawing.Size(48, 20)
        Me.ResistivityBox23.TabIndex = 15
        Me.ResistivityBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ResistivityBox22
        '
        Me.ResistivityBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistivityBox22.Location = New System.Drawing.Point(22, 279)
        Me.ResistivityBox22.Name = "ResistivityBox22"
        Me.ResistivityBox22.Size = New System.Drawing.Size(48, 20)
        Me.ResistivityBox22.TabIndex = 14
        Me.ResistivityBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ResistivityBox21
        '
        Me.ResistivityBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistivityBox21.Location = New System.Drawing.Point(22, 259)
        Me.ResistivityBox21.Name = "ResistivityBox21"
        Me.ResistivityBox21.Size = New System.Drawing.Size(48, 20)
        Me.ResistivityBox21.TabIndex = 13
        Me.ResistivityBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ResistivityBox20
        '
        Me.ResistivityBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistivityBox20.Location = New System.Drawing.Point(22, 239)
        Me.ResistivityBox20.Name = "ResistivityBox20"
        Me.ResistivityBox20.Size = New System.Drawing.Size(48, 20)
        Me.ResistivityBox20.TabIndex = 12
        Me.ResistivityBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ResistivityBox19
        '
        Me.ResistivityBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistivityBox19.Location = New System.Drawing.Point(22, 219)
        Me.ResistivityBox19.Name = "ResistivityBox19"
        Me.ResistivityBox19.Size = New System.Drawing.Size(48, 20)
        Me.ResistivityBox19.TabIndex = 11
        Me.ResistivityBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ResistivityBox18
        '
        Me.ResistivityBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistivityBox18.Location = New System.Drawing.Point(22, 199)
        Me.ResistivityBox18.Name = "ResistivityBox18"
        Me.ResistivityBox18.Size = New System.Drawing.Size(48, 20)
        Me.ResistivityBox18.TabIndex = 10
        Me.ResistivityBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ResistivityBox17
        '
        Me.ResistivityBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistivityBox17.Location = New System.Drawing.Point(22, 179)
        Me.ResistivityBox17.Name = "ResistivityBox17"
        Me.ResistivityBox17.Size = New System.Drawing.Size(48, 20)
        Me.ResistivityBox17.TabIndex = 9
        Me.ResistivityBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ResistivityBox16
        '
        Me.ResistivityBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistivityBox16.Location = New System.Drawing.Point(22, 159)
        Me.ResistivityBox16.Name = "ResistivityBox16"
        Me.ResistivityBox16.Size = New System.Drawing.Size(48, 20)
        Me.ResistivityBox16.TabIndex = 8
        Me.ResistivityBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ResistivityBox15
        '
        Me.ResistivityBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistivityBox15.Location = New System.Drawing.Point(22, 139)
        Me.ResistivityBox15.Name = "ResistivityBox15"
        Me.ResistivityBox15.Size = New System.Drawing.Size(48, 20)
        Me.ResistivityBox15.TabIndex = 7
        Me.ResistivityBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ResistivityBox14
        '
        Me.ResistivityBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistivityBox14.Location = New System.Drawing.Point(22, 119)
        Me.ResistivityBox14.Name = "ResistivityBox14"
        Me.ResistivityBox14.Size = New System.Drawing.Size(48, 20)
        Me.ResistivityBox14.TabIndex = 6
        Me.ResistivityBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ResistivityBox13
        '
        Me.ResistivityBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistivityBox13.Location = New System.Drawing.Point(22, 99)
        Me.ResistivityBox13.Name = "ResistivityBox13"
        Me.ResistivityBox13.Size = New System.Drawing.Size(48, 20)
        Me.ResistivityBox13.TabIndex = 5
        Me.ResistivityBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ResistivityBox12
        '
        Me.ResistivityBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistivityBox12.Location = New System.Drawing.Point(22, 79)
        Me.ResistivityBox12.Name = "ResistivityBox12"
        Me.ResistivityBox12.Size = New System.Drawing.Size(48, 20)
        Me.ResistivityBox12.TabIndex = 4
        Me.ResistivityBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ResistivityBox11
        '
        Me.ResistivityBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistivityBox11.Location = New System.Drawing.Point(22, 61)
        Me.ResistivityBox11.Name = "ResistivityBox11"
        Me.ResistivityBox11.Size = New System.Drawing.Size(48, 20)
        Me.ResistivityBox11.TabIndex = 3
        Me.ResistivityBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ResistivityBox10
        '
        Me.ResistivityBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResistivityBox10.Location = New System.Drawing.Point(22, 41)
        Me.ResistivityBox10.Name = "ResistivityBox10"
        Me.ResistivityBox10.Size = New System.Drawing.Size(48, 20)
        Me.ResistivityBox10.TabIndex = 2
        Me.ResistivityBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(82, 25)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 13)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Espesores"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(32, 25)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Rho"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label32.Location = New System.Drawing.Point(23, 418)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(89, 13)
        Me.Label32.TabIndex = 28
        Me.Label32.Text = "COMENTARIOS:"
        '
        'CommentsBox
        '
        Me.CommentsBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommentsBox.Location = New System.Drawing.Point(26, 438)
        Me.CommentsBox.Multiline = True
        Me.CommentsBox.Name = "CommentsBox"
        Me.CommentsBox.Size = New System.Drawing.Size(220, 176)
        Me.CommentsBox.TabIndex = 29
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.medcalcx2
        Me.PictureBox1.Location = New System.Drawing.Point(198, 252)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(59, 74)
        Me.PictureBox1.TabIndex = 30
        Me.PictureBox1.TabStop = False
        '
        'corteres
        '
        Me.corteres.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.corteres.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.corteres.Location = New System.Drawing.Point(415, 55)
        Me.corteres.Name = "corteres"
        Me.corteres.Size = New System.Drawing.Size(108, 559)
        Me.corteres.TabIndex = 6
        Me.corteres.TabStop = False
        '
        'grafores
        '
        Me.grafores.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.grafores.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.grafores.Location = New System.Drawing.Point(59, 211)
        Me.grafores.Name = "grafores"
        Me.grafores.Size = New System.Drawing.Size(133, 167)
        Me.grafores.TabIndex = 5
        Me.grafores.TabStop = False
        '
        'infores
        '
        Me.infores.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.infores.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.infores.Location = New System.Drawing.Point(12, 9)
        Me.infores.Name = "infores"
        Me.infores.Size = New System.Drawing.Size(519, 615)
        Me.infores.TabIndex = 0
        Me.infores.TabStop = False
        '
        'SevReportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(655, 629)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CommentsBox)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.origendatos)
        Me.Controls.Add(Me.arreglo)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ncapas)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.SevBox)
        Me.Controls.Add(Me.TagBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.FileBox)
        Me.Controls.Add(Me.ProjectBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.corteres)
        Me.Controls.Add(Me.grafores)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.infores)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(671, 668)
        Me.MinimumSize = New System.Drawing.Size(671, 668)
        Me.Name = "SevReportForm"
        Me.Text = "Informe SEV"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.corteres, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grafores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infores, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents infores As System.Windows.Forms.PictureBox
    Friend WithEvents _openFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents _saveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents grafores As System.Windows.Forms.PictureBox
    Friend WithEvents corteres As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ProjectBox As System.Windows.Forms.TextBox
    Friend WithEvents FileBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TagBox As System.Windows.Forms.TextBox
    Friend WithEvents SevBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AltitudeBox As System.Windows.Forms.TextBox
    Friend WithEvents EastBox As System.Windows.Forms.TextBox
    Friend WithEvents norte As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ncapas As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents arreglo As System.Windows.Forms.TextBox
    Friend WithEvents origendatos As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents DirectoryEntry1 As System.DirectoryServices.DirectoryEntry
    Friend WithEvents ResistivityBox10 As System.Windows.Forms.TextBox
    Friend WithEvents ResistivityBox14 As System.Windows.Forms.TextBox
    Friend WithEvents ResistivityBox13 As System.Windows.Forms.TextBox
    Friend WithEvents ResistivityBox12 As System.Windows.Forms.TextBox
    Friend WithEvents ResistivityBox11 As System.Windows.Forms.TextBox
    Friend WithEvents ResistivityBox19 As System.Windows.Forms.TextBox
    Friend WithEvents ResistivityBox18 As System.Windows.Forms.TextBox
    Friend WithEvents ResistivityBox17 As System.Windows.Forms.TextBox
    Friend WithEvents ResistivityBox16 As System.Windows.Forms.TextBox
    Friend WithEvents ResistivityBox15 As System.Windows.Forms.TextBox
    Friend WithEvents ResistivityBox23 As System.Windows.Forms.TextBox
    Friend WithEvents ResistivityBox22 As System.Windows.Forms.TextBox
    Friend WithEvents ResistivityBox21 As System.Windows.Forms.TextBox
    Friend WithEvents ResistivityBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ThicknessBox23 As System.Windows.Forms.TextBox
    Friend WithEvents ThicknessBox22 As System.Windows.Forms.TextBox
    Friend WithEvents ThicknessBox21 As System.Windows.Forms.TextBox
    Friend WithEvents ThicknessBox20 As System.Windows.Forms.TextBox
    Friend WithEvents ThicknessBox19 As System.Windows.Forms.TextBox
    Friend WithEvents ThicknessBox18 As System.Windows.Forms.TextBox
    Friend WithEvents ThicknessBox17 As System.Windows.Forms.TextBox
    Friend WithEvents ThicknessBox16 As System.Windows.Forms.TextBox
    Friend WithEvents ThicknessBox15 As System.Windows.Forms.TextBox
    Friend WithEvents ThicknessBox14 As System.Windows.Forms.TextBox
    Friend WithEvents ThicknessBox13 As System.Windows.Forms.TextBox
    Friend WithEvents ThicknessBox12 As System.Windows.Forms.TextBox
    Friend WithEvents ThicknessBox11 As System.Windows.Forms.TextBox
    Friend WithEvents ThicknessBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents CommentsBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
