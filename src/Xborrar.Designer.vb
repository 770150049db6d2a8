<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xborrar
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.DrawingArea = New System.Windows.Forms.PictureBox
        CType(Me.DrawingArea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(363, 246)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DrawingArea
        '
        Me.DrawingArea.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DrawingArea.Location = New System.Drawing.Point(109, 12)
        Me.DrawingArea.Name = "DrawingArea"
        Me.DrawingArea.Size = New System.Drawing.Size(337, 178)
        Me.DrawingArea.TabIndex = 0
        Me.DrawingArea.TabStop = False
        '
        'xborrar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(594, 371)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DrawingArea)
        Me.Name = "xborrar"
        Me.Text = "xborrar"
        CType(Me.DrawingArea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DrawingArea As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
