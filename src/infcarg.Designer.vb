<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class infcarg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(infcarg))
        Me._openFileDialog = New System.Windows.Forms.OpenFileDialog
        Me._saveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.ProjectTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.archres = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.archip = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TagTextBox = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.SoundingTextBox = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.arreglo = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ZetaTextBox = New System.Windows.Forms.TextBox
        Me.EastTextBox = New System.Windows.Forms.TextBox
        Me.norte = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.IpTextBox2 = New System.Windows.Forms.TextBox
        Me.IpTextBox1 = New System.Windows.Forms.TextBox
        Me.ResTextBox2 = New System.Windows.Forms.TextBox
        Me.ResTextBox1 = New System.Windows.Forms.TextBox
        Me.HTextBox2 = New System.Windows.Forms.TextBox
        Me.HTextBox1 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.CommentsTextBox = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.origendatos = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.grafoip = New System.Windows.Forms.PictureBox
        Me.grafores = New System.Windows.Forms.PictureBox
        Me.Picture1 = New System.Windows.Forms.PictureBox
        Me.DirectorySearcher1 = New System.DirectoryServices.DirectorySearcher
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grafoip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grafores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProjectTextBox
        '
        Me.ProjectTextBox.Location = New System.Drawing.Point(110, 15)
        Me.ProjectTextBox.Name = "ProjectTextBox"
        Me.ProjectTextBox.Size = New System.Drawing.Size(423, 20)
        Me.ProjectTextBox.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "PROYECTO:"
        '
        'archres
        '
        Me.archres.Location = New System.Drawing.Point(110, 41)
        Me.archres.Name = "archres"
        Me.archres.Size = New System.Drawing.Size(423, 20)
        Me.archres.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label2.Location = New System.Drawing.Point(36, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Archivo Res:"
        '
        'archip
        '
        Me.archip.Location = New System.Drawing.Point(110, 67)
        Me.archip.Name = "archip"
        Me.archip.Size = New System.Drawing.Size(423, 20)
        Me.archip.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label3.Location = New System.Drawing.Point(36, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Archivo Carg:"
        '
        'TagTextBox
        '
        Me.TagTextBox.Location = New System.Drawing.Point(110, 93)
        Me.TagTextBox.Name = "TagTextBox"
        Me.TagTextBox.Size = New System.Drawing.Size(423, 20)
        Me.TagTextBox.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label4.Location = New System.Drawing.Point(55, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Etiqueta:"
        '
        'SoundingTextBox
        '
        Me.SoundingTextBox.Location = New System.Drawing.Point(142, 119)
        Me.SoundingTextBox.Name = "SoundingTextBox"
        Me.SoundingTextBox.Size = New System.Drawing.Size(390, 20)
        Me.SoundingTextBox.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(124, 17)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Sondaje IP/Res:"
        '
        'arreglo
        '
        Me.arreglo.Location = New System.Drawing.Point(142, 145)
        Me.arreglo.Name = "arreglo"
        Me.arreglo.Size = New System.Drawing.Size(137, 20)
        Me.arreglo.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label6.Location = New System.Drawing.Point(77, 152)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Modalidad:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label7.Location = New System.Drawing.Point(8, 189)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "100K"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label8.Location = New System.Drawing.Point(27, 362)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "1"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label9.Location = New System.Drawing.Point(160, 362)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(26, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "10K"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label10.Location = New System.Drawing.Point(197, 218)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "1K"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label11.Location = New System.Drawing.Point(197, 343)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(22, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "0.1"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label12.Location = New System.Drawing.Point(340, 362)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(26, 13)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "10K"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 213)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 13)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "Rho"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(185, 189)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(33, 13)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "Carg"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(118, 362)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(36, 13)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "AB/2"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(298, 362)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(36, 13)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "AB/2"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GroupBox1.Controls.Add(Me.ZetaTextBox)
        Me.GroupBox1.Controls.Add(Me.EastTextBox)
        Me.GroupBox1.Controls.Add(Me.norte)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Location = New System.Drawing.Point(370, 152)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(162, 159)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Coordenadas"
        '
        'ZetaTextBox
        '
        Me.ZetaTextBox.Location = New System.Drawing.Point(10, 126)
        Me.ZetaTextBox.Name = "ZetaTextBox"
        Me.ZetaTextBox.Size = New System.Drawing.Size(146, 20)
        Me.ZetaTextBox.TabIndex = 5
        Me.ZetaTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EastTextBox
        '
        Me.EastTextBox.Location = New System.Drawing.Point(10, 85)
        Me.EastTextBox.Name = "EastTextBox"
        Me.EastTextBox.Size = New System.Drawing.Size(146, 20)
        Me.EastTextBox.TabIndex = 4
        Me.EastTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'norte
        '
        Me.norte.Location = New System.Drawing.Point(10, 40)
        Me.norte.Name = "norte"
        Me.norte.Size = New System.Drawing.Size(146, 20)
        Me.norte.TabIndex = 3
        Me.norte.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(7, 110)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 13)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Zeta"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(7, 68)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(28, 13)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Este"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(7, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(33, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Norte"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GroupBox2.Controls.Add(Me.IpTextBox2)
        Me.GroupBox2.Controls.Add(Me.IpTextBox1)
        Me.GroupBox2.Controls.Add(Me.ResTextBox2)
        Me.GroupBox2.Controls.Add(Me.ResTextBox1)
        Me.GroupBox2.Controls.Add(Me.HTextBox2)
        Me.GroupBox2.Controls.Add(Me.HTextBox1)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Location = New System.Drawing.Point(370, 318)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(159, 90)
        Me.GroupBox2.TabIndex = 26
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Modelo"
        '
        'IpTextBox2
        '
        Me.IpTextBox2.Location = New System.Drawing.Point(104, 61)
        Me.IpTextBox2.Name = "IpTextBox2"
        Me.IpTextBox2.Size = New System.Drawing.Size(49, 20)
        Me.IpTextBox2.TabIndex = 27
        Me.IpTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IpTextBox1
        '
        Me.IpTextBox1.Location = New System.Drawing.Point(104, 41)
        Me.IpTextBox1.Name = "IpTextBox1"
        Me.IpTextBox1.Size = New System.Drawing.Size(49, 20)
        Me.IpTextBox1.TabIndex = 7
        Me.IpTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ResTextBox2
        '
        Me.ResTextBox2.Location = New System.Drawing.Point(55, 61)
        Me.ResTextBox2.Name = "ResTextBox2"
        Me.ResTextBox2.Size = New System.Drawing.Size(49, 20)
        Me.ResTextBox2.TabIndex = 6
        Me.ResTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ResTextBox1
        '
        Me.ResTextBox1.Location = New System.Drawing.Point(55, 41)
        Me.ResTextBox1.Name = "ResTextBox1"
        Me.ResTextBox1.Size = New System.Drawing.Size(49, 20)
        Me.ResTextBox1.TabIndex = 5
        Me.ResTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTextBox2
        '
        Me.HTextBox2.Location = New System.Drawing.Point(6, 61)
        Me.HTextBox2.Name = "HTextBox2"
        Me.HTextBox2.Size = New System.Drawing.Size(49, 20)
        Me.HTextBox2.TabIndex = 4
        Me.HTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HTextBox1
        '
        Me.HTextBox1.Location = New System.Drawing.Point(6, 41)
        Me.HTextBox1.Name = "HTextBox1"
        Me.HTextBox1.Size = New System.Drawing.Size(49, 20)
        Me.HTextBox1.TabIndex = 3
        Me.HTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(114, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(29, 13)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "Carg"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(64, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(27, 13)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Rho"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(22, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "h"
        '
        'CommentsTextBox
        '
        Me.CommentsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommentsTextBox.Location = New System.Drawing.Point(15, 425)
        Me.CommentsTextBox.Multiline = True
        Me.CommentsTextBox.Name = "CommentsTextBox"
        Me.CommentsTextBox.Size = New System.Drawing.Size(523, 102)
        Me.CommentsTextBox.TabIndex = 27
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(12, 405)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(103, 17)
        Me.Label23.TabIndex = 28
        Me.Label23.Text = "Comentarios:"
        '
        'origendatos
        '
        Me.origendatos.Enabled = False
        Me.origendatos.Location = New System.Drawing.Point(122, 399)
        Me.origendatos.Name = "origendatos"
        Me.origendatos.Size = New System.Drawing.Size(53, 20)
        Me.origendatos.TabIndex = 29
        Me.origendatos.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label24.Location = New System.Drawing.Point(160, 379)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(86, 13)
        Me.Label24.TabIndex = 30
        Me.Label24.Text = "Son dos estratos"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PictureBox1.Image = My.Resources.Resources.medcalcxx2
        Me.PictureBox1.Location = New System.Drawing.Point(253, 379)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 29)
        Me.PictureBox1.TabIndex = 31
        Me.PictureBox1.TabStop = False
        '
        'grafoip
        '
        Me.grafoip.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.grafoip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.grafoip.Location = New System.Drawing.Point(220, 189)
        Me.grafoip.Name = "grafoip"
        Me.grafoip.Size = New System.Drawing.Size(133, 167)
        Me.grafoip.TabIndex = 14
        Me.grafoip.TabStop = False
        '
        'grafores
        '
        Me.grafores.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.grafores.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.grafores.Location = New System.Drawing.Point(42, 189)
        Me.grafores.Name = "grafores"
        Me.grafores.Size = New System.Drawing.Size(133, 167)
        Me.grafores.TabIndex = 13
        Me.grafores.TabStop = False
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Picture1.Location = New System.Drawing.Point(3, 4)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.Size = New System.Drawing.Size(545, 529)
        Me.Picture1.TabIndex = 0
        Me.Picture1.TabStop = False
        '
        'DirectorySearcher1
        '
        Me.DirectorySearcher1.ClientTimeout = System.TimeSpan.Parse("-00:00:01")
        Me.DirectorySearcher1.ServerPageTimeLimit = System.TimeSpan.Parse("-00:00:01")
        Me.DirectorySearcher1.ServerTimeLimit = System.TimeSpan.Parse("-00:00:01")
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(570, 152)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(62, 36)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "Cargar &Modelo"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(570, 201)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(62, 36)
        Me.Button2.TabIndex = 33
        Me.Button2.Text = "Cargar &Informe"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(570, 250)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(62, 36)
        Me.Button3.TabIndex = 34
        Me.Button3.Text = "&Guardar Informe"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(570, 299)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(62, 36)
        Me.Button4.TabIndex = 35
        Me.Button4.Text = "&Volver"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'infcarg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(651, 539)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.origendatos)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.CommentsTextBox)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.grafoip)
        Me.Controls.Add(Me.grafores)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.arreglo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.SoundingTextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TagTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.archip)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.archres)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ProjectTextBox)
        Me.Controls.Add(Me.Picture1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(667, 578)
        Me.MinimumSize = New System.Drawing.Size(667, 578)
        Me.Name = "infcarg"
        Me.Text = "Informe Sondaje IP/Res"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grafoip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grafores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _openFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents _saveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Picture1 As System.Windows.Forms.PictureBox
    Friend WithEvents ProjectTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents archres As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents archip As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TagTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SoundingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents arreglo As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents grafores As System.Windows.Forms.PictureBox
    Friend WithEvents grafoip As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents EastTextBox As System.Windows.Forms.TextBox
    Friend WithEvents norte As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ZetaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents IpTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents IpTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ResTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ResTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents HTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents HTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CommentsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents origendatos As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DirectorySearcher1 As System.DirectoryServices.DirectorySearcher
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
