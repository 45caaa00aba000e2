<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SplashScreen))
        Me.versionLabel = New System.Windows.Forms.Label
        Me.copyrightLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'versionLabel
        '
        Me.versionLabel.AutoSize = True
        Me.versionLabel.BackColor = System.Drawing.Color.Transparent
        Me.versionLabel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.versionLabel.ForeColor = System.Drawing.Color.Black
        Me.versionLabel.Location = New System.Drawing.Point(47, 235)
        Me.versionLabel.Name = "versionLabel"
        Me.versionLabel.Size = New System.Drawing.Size(93, 19)
        Me.versionLabel.TabIndex = 0
        Me.versionLabel.Text = "Version 1.0.0"
        '
        'copyrightLabel
        '
        Me.copyrightLabel.AutoSize = True
        Me.copyrightLabel.BackColor = System.Drawing.Color.Transparent
        Me.copyrightLabel.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.copyrightLabel.ForeColor = System.Drawing.Color.Black
        Me.copyrightLabel.Location = New System.Drawing.Point(33, 328)
        Me.copyrightLabel.Name = "copyrightLabel"
        Me.copyrightLabel.Size = New System.Drawing.Size(125, 15)
        Me.copyrightLabel.TabIndex = 1
        Me.copyrightLabel.Text = "Copyright © Northwind Labs 2011"
        '
        'SplashScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(200, 350)
        Me.ControlBox = False
        Me.Controls.Add(Me.copyrightLabel)
        Me.Controls.Add(Me.versionLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SplashScreen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents versionLabel As System.Windows.Forms.Label
    Friend WithEvents copyrightLabel As System.Windows.Forms.Label

End Class
