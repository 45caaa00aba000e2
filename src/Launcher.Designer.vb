<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Launcher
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
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.domainLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.userIDLabel = New System.Windows.Forms.Label()
        Me.customFlowLayoutPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.cus1Button = New System.Windows.Forms.Button()
        Me.cus2Button = New System.Windows.Forms.Button()
        Me.cus3Button = New System.Windows.Forms.Button()
        Me.cus1LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.cus2LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.cus3LinkLabel = New System.Windows.Forms.LinkLabel()
        Me.propertiesButton = New System.Windows.Forms.Button()
        Me.showHelpButton = New System.Windows.Forms.Button()
        Me.lockTimer = New System.Windows.Forms.Timer(Me.components)
        Me.customFlowLayoutPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Domain:"
        '
        'domainLabel
        '
        Me.domainLabel.AutoSize = True
        Me.domainLabel.Location = New System.Drawing.Point(64, 9)
        Me.domainLabel.Name = "domainLabel"
        Me.domainLabel.Size = New System.Drawing.Size(0, 13)
        Me.domainLabel.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "UserID:"
        '
        'userIDLabel
        '
        Me.userIDLabel.AutoSize = True
        Me.userIDLabel.Location = New System.Drawing.Point(64, 27)
        Me.userIDLabel.Name = "userIDLabel"
        Me.userIDLabel.Size = New System.Drawing.Size(0, 13)
        Me.userIDLabel.TabIndex = 3
        '
        'customFlowLayoutPanel
        '
        Me.customFlowLayoutPanel.Controls.Add(Me.cus1Button)
        Me.customFlowLayoutPanel.Controls.Add(Me.cus2Button)
        Me.customFlowLayoutPanel.Controls.Add(Me.cus3Button)
        Me.customFlowLayoutPanel.Controls.Add(Me.cus1LinkLabel)
        Me.customFlowLayoutPanel.Controls.Add(Me.cus2LinkLabel)
        Me.customFlowLayoutPanel.Controls.Add(Me.cus3LinkLabel)
        Me.customFlowLayoutPanel.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.customFlowLayoutPanel.Location = New System.Drawing.Point(12, 50)
        Me.customFlowLayoutPanel.Name = "customFlowLayoutPanel"
        Me.customFlowLayoutPanel.Size = New System.Drawing.Size(210, 160)
        Me.customFlowLayoutPanel.TabIndex = 4
        '
        'cus1Button
        '
        Me.cus1Button.Location = New System.Drawing.Point(3, 3)
        Me.cus1Button.Name = "cus1Button"
        Me.cus1Button.Size = New System.Drawing.Size(204, 23)
        Me.cus1Button.TabIndex = 0
        Me.cus1Button.UseVisualStyleBackColor = True
        '
        'cus2Button
        '
        Me.cus2Button.Location = New System.Drawing.Point(3, 32)
        Me.cus2Button.Name = "cus2Button"
        Me.cus2Button.Size = New System.Drawing.Size(204, 23)
        Me.cus2Button.TabIndex = 1
        Me.cus2Button.UseVisualStyleBackColor = True
        '
        'cus3Button
        '
        Me.cus3Button.Location = New System.Drawing.Point(3, 61)
        Me.cus3Button.Name = "cus3Button"
        Me.cus3Button.Size = New System.Drawing.Size(204, 23)
        Me.cus3Button.TabIndex = 2
        Me.cus3Button.UseVisualStyleBackColor = True
        '
        'cus1LinkLabel
        '
        Me.cus1LinkLabel.AutoSize = True
        Me.cus1LinkLabel.Location = New System.Drawing.Point(3, 90)
        Me.cus1LinkLabel.Margin = New System.Windows.Forms.Padding(3)
        Me.cus1LinkLabel.Name = "cus1LinkLabel"
        Me.cus1LinkLabel.Size = New System.Drawing.Size(0, 13)
        Me.cus1LinkLabel.TabIndex = 3
        Me.cus1LinkLabel.TabStop = True
        '
        'cus2LinkLabel
        '
        Me.cus2LinkLabel.AutoSize = True
        Me.cus2LinkLabel.Location = New System.Drawing.Point(3, 109)
        Me.cus2LinkLabel.Margin = New System.Windows.Forms.Padding(3)
        Me.cus2LinkLabel.Name = "cus2LinkLabel"
        Me.cus2LinkLabel.Size = New System.Drawing.Size(0, 13)
        Me.cus2LinkLabel.TabIndex = 4
        Me.cus2LinkLabel.TabStop = True
        '
        'cus3LinkLabel
        '
        Me.cus3LinkLabel.AutoSize = True
        Me.cus3LinkLabel.Location = New System.Drawing.Point(3, 128)
        Me.cus3LinkLabel.Margin = New System.Windows.Forms.Padding(3)
        Me.cus3LinkLabel.Name = "cus3LinkLabel"
        Me.cus3LinkLabel.Size = New System.Drawing.Size(0, 13)
        Me.cus3LinkLabel.TabIndex = 5
        Me.cus3LinkLabel.TabStop = True
        '
        'propertiesButton
        '
        Me.propertiesButton.Location = New System.Drawing.Point(12, 226)
        Me.propertiesButton.Name = "propertiesButton"
        Me.propertiesButton.Size = New System.Drawing.Size(100, 23)
        Me.propertiesButton.TabIndex = 5
        Me.propertiesButton.Text = "Properties"
        Me.propertiesButton.UseVisualStyleBackColor = True
        '
        'showHelpButton
        '
        Me.showHelpButton.Location = New System.Drawing.Point(122, 226)
        Me.showHelpButton.Name = "showHelpButton"
        Me.showHelpButton.Size = New System.Drawing.Size(100, 23)
        Me.showHelpButton.TabIndex = 6
        Me.showHelpButton.Text = "Help"
        Me.showHelpButton.UseVisualStyleBackColor = True
        '
        'Launcher
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(234, 261)
        Me.Controls.Add(Me.showHelpButton)
        Me.Controls.Add(Me.propertiesButton)
        Me.Controls.Add(Me.customFlowLayoutPanel)
        Me.Controls.Add(Me.userIDLabel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.domainLabel)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Launcher"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "X-Accnt Launcher -- 3.0!"
        Me.customFlowLayoutPanel.ResumeLayout(False)
        Me.customFlowLayoutPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents domainLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents userIDLabel As System.Windows.Forms.Label
    Friend WithEvents customFlowLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents cus1Button As System.Windows.Forms.Button
    Friend WithEvents cus2Button As System.Windows.Forms.Button
    Friend WithEvents cus3Button As System.Windows.Forms.Button
    Friend WithEvents cus1LinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents cus2LinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents cus3LinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents propertiesButton As System.Windows.Forms.Button
    Friend WithEvents showHelpButton As System.Windows.Forms.Button
    Friend WithEvents lockTimer As System.Windows.Forms.Timer
End Class
