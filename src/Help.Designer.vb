<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Help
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Help))
        Me.helpTabControl = New System.Windows.Forms.TabControl
        Me.generalTabPage = New System.Windows.Forms.TabPage
        Me.generalTextBox = New System.Windows.Forms.TextBox
        Me.troubleshootingTabPage = New System.Windows.Forms.TabPage
        Me.troubleshootingTextBox = New System.Windows.Forms.TextBox
        Me.okButton = New System.Windows.Forms.Button
        Me.helpTabControl.SuspendLayout()
        Me.generalTabPage.SuspendLayout()
        Me.troubleshootingTabPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'helpTabControl
        '
        Me.helpTabControl.Controls.Add(Me.generalTabPage)
        Me.helpTabControl.Controls.Add(Me.troubleshootingTabPage)
        Me.helpTabControl.Location = New System.Drawing.Point(5, 4)
        Me.helpTabControl.Name = "helpTabControl"
        Me.helpTabControl.SelectedIndex = 0
        Me.helpTabControl.Size = New System.Drawing.Size(437, 415)
        Me.helpTabControl.TabIndex = 0
        '
        'generalTabPage
        '
        Me.generalTabPage.BackColor = System.Drawing.SystemColors.Control
        Me.generalTabPage.Controls.Add(Me.generalTextBox)
        Me.generalTabPage.Location = New System.Drawing.Point(4, 22)
        Me.generalTabPage.Name = "generalTabPage"
        Me.generalTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.generalTabPage.Size = New System.Drawing.Size(429, 389)
        Me.generalTabPage.TabIndex = 0
        Me.generalTabPage.Text = "General"
        '
        'generalTextBox
        '
        Me.generalTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.generalTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.generalTextBox.Location = New System.Drawing.Point(3, 3)
        Me.generalTextBox.Multiline = True
        Me.generalTextBox.Name = "generalTextBox"
        Me.generalTextBox.ReadOnly = True
        Me.generalTextBox.Size = New System.Drawing.Size(422, 386)
        Me.generalTextBox.TabIndex = 0
        Me.generalTextBox.Text = "X-Accnt Launcher runs your programs and web links under the account you log in with." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Log in: choose Local for an account of this computer (the Domain is the computer's name) or Network for a directory account (enter the Domain), then enter your UserID and password." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "The launcher shows the Domain and UserID you logged in with, a button for each custom button and a link for each custom link that has a name. A button runs its action, and a link opens its address, under that account." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Properties: set up to three custom buttons (a Name and an Action: a .bat, .cmd, .exe or .msc file), up to three custom links (a Name and a Link), and the Auto Lock time." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "Auto Lock: after 5, 10 or 20 minutes with no keyboard or mouse input, the launcher locks: it closes and asks for a new login."
        '
        'troubleshootingTabPage
        '
        Me.troubleshootingTabPage.BackColor = System.Drawing.SystemColors.Control
        Me.troubleshootingTabPage.Controls.Add(Me.troubleshootingTextBox)
        Me.troubleshootingTabPage.Location = New System.Drawing.Point(4, 22)
        Me.troubleshootingTabPage.Name = "troubleshootingTabPage"
        Me.troubleshootingTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.troubleshootingTabPage.Size = New System.Drawing.Size(429, 389)
        Me.troubleshootingTabPage.TabIndex = 1
        Me.troubleshootingTabPage.Text = "Troubleshooting"
        '
        'troubleshootingTextBox
        '
        Me.troubleshootingTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.troubleshootingTextBox.Location = New System.Drawing.Point(3, 3)
        Me.troubleshootingTextBox.Multiline = True
        Me.troubleshootingTextBox.Name = "troubleshootingTextBox"
        Me.troubleshootingTextBox.ReadOnly = True
        Me.troubleshootingTextBox.Size = New System.Drawing.Size(423, 357)
        Me.troubleshootingTextBox.TabIndex = 0
        Me.troubleshootingTextBox.Text = "If a login fails:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "- Check that Local or Network is selected to fit your account." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "- Network: verify your Domain is correct." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "- Verify your UserID and Password are correct." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "- Local: the Domain is this computer's name and can't be changed." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
        "If a custom button or link does nothing, check its Action or Link in Properties."
        '
        'okButton
        '
        Me.okButton.Location = New System.Drawing.Point(367, 425)
        Me.okButton.Name = "okButton"
        Me.okButton.Size = New System.Drawing.Size(75, 23)
        Me.okButton.TabIndex = 1
        Me.okButton.Text = "&OK"
        Me.okButton.UseVisualStyleBackColor = True
        '
        'Help
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(446, 460)
        Me.Controls.Add(Me.okButton)
        Me.Controls.Add(Me.helpTabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Help"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Help -- X-Accnt Launcher"
        Me.helpTabControl.ResumeLayout(False)
        Me.generalTabPage.ResumeLayout(False)
        Me.generalTabPage.PerformLayout()
        Me.troubleshootingTabPage.ResumeLayout(False)
        Me.troubleshootingTabPage.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents helpTabControl As System.Windows.Forms.TabControl
    Friend WithEvents generalTabPage As System.Windows.Forms.TabPage
    Friend WithEvents troubleshootingTabPage As System.Windows.Forms.TabPage
    Friend WithEvents okButton As System.Windows.Forms.Button
    Friend WithEvents generalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents troubleshootingTextBox As System.Windows.Forms.TextBox
End Class
