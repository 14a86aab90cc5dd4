<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PackageInst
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
        Me.InstallButton = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PackageName = New System.Windows.Forms.Label()
        Me.PackageVersion = New System.Windows.Forms.Label()
        Me.packageDesc = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PackageSize = New System.Windows.Forms.TextBox()
        Me.PackageIcon = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PackageIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InstallButton
        '
        Me.InstallButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InstallButton.Location = New System.Drawing.Point(589, 433)
        Me.InstallButton.Name = "InstallButton"
        Me.InstallButton.Size = New System.Drawing.Size(116, 42)
        Me.InstallButton.TabIndex = 0
        Me.InstallButton.Text = "Install"
        Me.InstallButton.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(467, 433)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(116, 42)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PackageName
        '
        Me.PackageName.AutoSize = True
        Me.PackageName.Font = New System.Drawing.Font("Calibri", 18.0!)
        Me.PackageName.Location = New System.Drawing.Point(83, 13)
        Me.PackageName.Name = "PackageName"
        Me.PackageName.Size = New System.Drawing.Size(151, 29)
        Me.PackageName.TabIndex = 3
        Me.PackageName.Text = "PackageName"
        '
        'PackageVersion
        '
        Me.PackageVersion.AutoSize = True
        Me.PackageVersion.Font = New System.Drawing.Font("Calibri", 15.0!)
        Me.PackageVersion.Location = New System.Drawing.Point(83, 53)
        Me.PackageVersion.Name = "PackageVersion"
        Me.PackageVersion.Size = New System.Drawing.Size(61, 24)
        Me.PackageVersion.TabIndex = 4
        Me.PackageVersion.Text = "V1.0.0"
        '
        'packageDesc
        '
        Me.packageDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.packageDesc.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.packageDesc.ForeColor = System.Drawing.Color.White
        Me.packageDesc.Location = New System.Drawing.Point(6, 19)
        Me.packageDesc.Multiline = True
        Me.packageDesc.Name = "packageDesc"
        Me.packageDesc.ReadOnly = True
        Me.packageDesc.Size = New System.Drawing.Size(680, 294)
        Me.packageDesc.TabIndex = 5
        Me.packageDesc.Text = "Default Package Description." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Perhaps this package isn'" &
    "t in the database or doesn't have a description yet."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PackageSize)
        Me.GroupBox1.Controls.Add(Me.packageDesc)
        Me.GroupBox1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Location = New System.Drawing.Point(13, 84)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(692, 343)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "About"
        '
        'PackageSize
        '
        Me.PackageSize.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.PackageSize.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.PackageSize.ForeColor = System.Drawing.Color.White
        Me.PackageSize.Location = New System.Drawing.Point(6, 310)
        Me.PackageSize.Multiline = True
        Me.PackageSize.Name = "PackageSize"
        Me.PackageSize.ReadOnly = True
        Me.PackageSize.Size = New System.Drawing.Size(680, 27)
        Me.PackageSize.TabIndex = 6
        Me.PackageSize.Text = "Size: 0KB"
        '
        'PackageIcon
        '
        Me.PackageIcon.Image = My.Resources.Resources.exit120
        Me.PackageIcon.Location = New System.Drawing.Point(13, 13)
        Me.PackageIcon.Name = "PackageIcon"
        Me.PackageIcon.Size = New System.Drawing.Size(64, 64)
        Me.PackageIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PackageIcon.TabIndex = 2
        Me.PackageIcon.TabStop = False
        '
        'PackageInst
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(717, 487)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PackageVersion)
        Me.Controls.Add(Me.PackageName)
        Me.Controls.Add(Me.PackageIcon)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.InstallButton)
        Me.ForeColor = System.Drawing.Color.White
        Me.Name = "PackageInst"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Package Installer - Core GUI"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PackageIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InstallButton As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents PackageIcon As PictureBox
    Friend WithEvents PackageName As Label
    Friend WithEvents PackageVersion As Label
    Friend WithEvents packageDesc As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents PackageSize As TextBox
End Class
