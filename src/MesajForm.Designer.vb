Partial Class MesajForm
    Inherits System.Windows.Forms.Form

    Public MesajTexto As System.Windows.Forms.Label

    Private components As System.ComponentModel.IContainer = Nothing

    Private Sub InitializeComponent()
        Me.MesajTexto = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'MesajTexto
        '
        Me.MesajTexto.AutoSize = True
        Me.MesajTexto.Font = New System.Drawing.Font(ResourceStrings.MesajFontFamily, 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MesajTexto.ForeColor = System.Drawing.Color.Black
        Me.MesajTexto.Location = New System.Drawing.Point(0, 0)
        Me.MesajTexto.Name = ResourceStrings.MesajTextName
        Me.MesajTexto.Size = New System.Drawing.Size(49, 16)
        Me.MesajTexto.TabIndex = 1
        Me.MesajTexto.Text = ResourceStrings.MesajTextContent
        '
        'MesajForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.GhostWhite
        Me.ClientSize = New System.Drawing.Size(100, 18)
        Me.ControlBox = False
        Me.Controls.Add(Me.MesajTexto)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = ResourceStrings.MesajFormName
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = ResourceStrings.MesajFormTitle
        Me.TopMost = True
        Me.ResumeLayout(False)
    End Sub
End Class
