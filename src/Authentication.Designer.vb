<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Authentication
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Authentication))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.userIDTextBox = New System.Windows.Forms.TextBox()
        Me.passTextBox = New System.Windows.Forms.TextBox()
        Me.loginButton = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.domainTextBox = New System.Windows.Forms.TextBox()
        Me.loginGroupBox = New System.Windows.Forms.GroupBox()
        Me.networkRadioButton = New System.Windows.Forms.RadioButton()
        Me.localRadioButton = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.domainLabel = New System.Windows.Forms.Label()
        Me.loginGroupBox.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(99, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "UserID"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(86, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Password"
        '
        'userIDTextBox
        '
        Me.userIDTextBox.Location = New System.Drawing.Point(145, 37)
        Me.userIDTextBox.Name = "userIDTextBox"
        Me.userIDTextBox.Size = New System.Drawing.Size(98, 20)
        Me.userIDTextBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.userIDTextBox, "Enter the UserID to use with X-Accnt Launcher")
        '
        'passTextBox
        '
        Me.passTextBox.Location = New System.Drawing.Point(145, 63)
        Me.passTextBox.Name = "passTextBox"
        Me.passTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.passTextBox.Size = New System.Drawing.Size(98, 20)
        Me.passTextBox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.passTextBox, "Enter your password")
        '
        'loginButton
        '
        Me.loginButton.Enabled = False
        Me.loginButton.Location = New System.Drawing.Point(168, 89)
        Me.loginButton.Name = "loginButton"
        Me.loginButton.Size = New System.Drawing.Size(75, 23)
        Me.loginButton.TabIndex = 3
        Me.loginButton.Text = "Log In"
        Me.loginButton.UseVisualStyleBackColor = True
        '
        'domainTextBox
        '
        Me.domainTextBox.Location = New System.Drawing.Point(145, 11)
        Me.domainTextBox.Name = "domainTextBox"
        Me.domainTextBox.Size = New System.Drawing.Size(98, 20)
        Me.domainTextBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.domainTextBox, "Enter your domain name")
        '
        'loginGroupBox
        '
        Me.loginGroupBox.Controls.Add(Me.networkRadioButton)
        Me.loginGroupBox.Controls.Add(Me.localRadioButton)
        Me.loginGroupBox.Location = New System.Drawing.Point(5, 11)
        Me.loginGroupBox.Name = "loginGroupBox"
        Me.loginGroupBox.Size = New System.Drawing.Size(79, 72)
        Me.loginGroupBox.TabIndex = 10
        Me.loginGroupBox.TabStop = False
        Me.loginGroupBox.Text = "Login"
        Me.ToolTip1.SetToolTip(Me.loginGroupBox, "Select 'Local' for use with a local account" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Select 'Network' for use with an AD account")
        '
        'networkRadioButton
        '
        Me.networkRadioButton.AutoSize = True
        Me.networkRadioButton.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.networkRadioButton.Location = New System.Drawing.Point(6, 42)
        Me.networkRadioButton.Name = "networkRadioButton"
        Me.networkRadioButton.Size = New System.Drawing.Size(65, 17)
        Me.networkRadioButton.TabIndex = 1
        Me.networkRadioButton.Text = "Network"
        Me.ToolTip1.SetToolTip(Me.networkRadioButton, "Authenticates to AD")
        Me.networkRadioButton.UseVisualStyleBackColor = True
        '
        'localRadioButton
        '
        Me.localRadioButton.AutoSize = True
        Me.localRadioButton.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.localRadioButton.Location = New System.Drawing.Point(20, 19)
        Me.localRadioButton.Name = "localRadioButton"
        Me.localRadioButton.Size = New System.Drawing.Size(51, 17)
        Me.localRadioButton.TabIndex = 0
        Me.localRadioButton.Text = "Local"
        Me.ToolTip1.SetToolTip(Me.localRadioButton, "Authenticates locally only")
        Me.localRadioButton.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(249, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(118, 104)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'domainLabel
        '
        Me.domainLabel.AutoSize = True
        Me.domainLabel.Location = New System.Drawing.Point(96, 14)
        Me.domainLabel.Name = "domainLabel"
        Me.domainLabel.Size = New System.Drawing.Size(43, 13)
        Me.domainLabel.TabIndex = 4
        Me.domainLabel.Text = "Domain"
        '
        'Authentication
        '
        Me.AcceptButton = Me.loginButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(379, 129)
        Me.Controls.Add(Me.loginGroupBox)
        Me.Controls.Add(Me.domainLabel)
        Me.Controls.Add(Me.domainTextBox)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.loginButton)
        Me.Controls.Add(Me.passTextBox)
        Me.Controls.Add(Me.userIDTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Authentication"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "X-Accnt Launcher - Authentication"
        Me.loginGroupBox.ResumeLayout(False)
        Me.loginGroupBox.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents userIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents passTextBox As System.Windows.Forms.TextBox
    Friend WithEvents loginButton As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents domainTextBox As System.Windows.Forms.TextBox
    Friend WithEvents domainLabel As System.Windows.Forms.Label
    Friend WithEvents loginGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents networkRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents localRadioButton As System.Windows.Forms.RadioButton
End Class
