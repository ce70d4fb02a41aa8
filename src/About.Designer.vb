<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.AdLabel = New System.Windows.Forms.Label
        Me.SurumLabel = New System.Windows.Forms.Label
        Me.TamamButonu = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'AdLabel
        '
        Me.AdLabel.AutoSize = True
        Me.AdLabel.Location = New System.Drawing.Point(12, 12)
        Me.AdLabel.Name = "AdLabel"
        Me.AdLabel.Text = "Çarpma Tablosu"
        '
        'SurumLabel
        '
        Me.SurumLabel.AutoSize = True
        Me.SurumLabel.Location = New System.Drawing.Point(12, 36)
        Me.SurumLabel.Name = "SurumLabel"
        '
        'TamamButonu
        '
        Me.TamamButonu.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.TamamButonu.Location = New System.Drawing.Point(117, 66)
        Me.TamamButonu.Name = "TamamButonu"
        Me.TamamButonu.Size = New System.Drawing.Size(75, 23)
        Me.TamamButonu.Text = "Tamam"
        Me.TamamButonu.UseVisualStyleBackColor = True
        '
        'About
        '
        Me.AcceptButton = Me.TamamButonu
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(204, 101)
        Me.Controls.Add(Me.AdLabel)
        Me.Controls.Add(Me.SurumLabel)
        Me.Controls.Add(Me.TamamButonu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Hakkında"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents AdLabel As System.Windows.Forms.Label
    Friend WithEvents SurumLabel As System.Windows.Forms.Label
    Friend WithEvents TamamButonu As System.Windows.Forms.Button
End Class
