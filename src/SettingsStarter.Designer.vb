<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsStarter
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
        Me.setlog = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'setlog
        '
        Me.setlog.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.setlog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.setlog.ForeColor = System.Drawing.Color.White
        Me.setlog.Location = New System.Drawing.Point(0, 0)
        Me.setlog.Multiline = True
        Me.setlog.Name = "setlog"
        Me.setlog.ReadOnly = True
        Me.setlog.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.setlog.Size = New System.Drawing.Size(484, 261)
        Me.setlog.TabIndex = 0
        '
        'SettingsStarter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(484, 261)
        Me.Controls.Add(Me.setlog)
        Me.ForeColor = System.Drawing.Color.White
        Me.Name = "SettingsStarter"
        Me.Text = "CoreSettings Log"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents setlog As System.Windows.Forms.TextBox
End Class
