<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Properties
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Properties))
        Me.okButton = New System.Windows.Forms.Button
        Me.cancelButton = New System.Windows.Forms.Button
        Me.applyButton = New System.Windows.Forms.Button
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.cuspropTabPage = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.custombuttonsGroupBox = New System.Windows.Forms.GroupBox
        Me.resetbuttonsLinkLabel = New System.Windows.Forms.LinkLabel
        Me.button3GroupBox = New System.Windows.Forms.GroupBox
        Me.action3Button = New System.Windows.Forms.Button
        Me.cus3nameLabel = New System.Windows.Forms.Label
        Me.cus3actionLabel = New System.Windows.Forms.Label
        Me.cus3actionTextBox = New System.Windows.Forms.TextBox
        Me.cus3nameTextBox = New System.Windows.Forms.TextBox
        Me.button2GroupBox = New System.Windows.Forms.GroupBox
        Me.action2Button = New System.Windows.Forms.Button
        Me.cus2nameLabel = New System.Windows.Forms.Label
        Me.cus2actionLabel = New System.Windows.Forms.Label
        Me.cus2actionTextBox = New System.Windows.Forms.TextBox
        Me.cus2nameTextBox = New System.Windows.Forms.TextBox
        Me.button1GroupBox = New System.Windows.Forms.GroupBox
        Me.action1Button = New System.Windows.Forms.Button
        Me.cus1nameLabel = New System.Windows.Forms.Label
        Me.cus1actionLabel = New System.Windows.Forms.Label
        Me.cus1actionTextBox = New System.Windows.Forms.TextBox
        Me.cus1nameTextBox = New System.Windows.Forms.TextBox
        Me.customlinksGroupBox = New System.Windows.Forms.GroupBox
        Me.link3GroupBox = New System.Windows.Forms.GroupBox
        Me.link3nameLabel = New System.Windows.Forms.Label
        Me.link3linkLabel = New System.Windows.Forms.Label
        Me.cuslink3linkTextBox = New System.Windows.Forms.TextBox
        Me.cuslink3nameTextBox = New System.Windows.Forms.TextBox
        Me.link2GroupBox = New System.Windows.Forms.GroupBox
        Me.link2nameLabel = New System.Windows.Forms.Label
        Me.link2linkLabel = New System.Windows.Forms.Label
        Me.cuslink2linkTextBox = New System.Windows.Forms.TextBox
        Me.cuslink2nameTextBox = New System.Windows.Forms.TextBox
        Me.link1GroupBox = New System.Windows.Forms.GroupBox
        Me.link1nameLabel = New System.Windows.Forms.Label
        Me.link1linkLabel = New System.Windows.Forms.Label
        Me.cuslink1linkTextBox = New System.Windows.Forms.TextBox
        Me.cuslink1nameTextBox = New System.Windows.Forms.TextBox
        Me.resetlinksLinkLabel = New System.Windows.Forms.LinkLabel
        Me.autolockTabPage = New System.Windows.Forms.TabPage
        Me.environmentGroupBox = New System.Windows.Forms.GroupBox
        Me.netRadioButton = New System.Windows.Forms.RadioButton
        Me.localRadioButton = New System.Windows.Forms.RadioButton
        Me.userIDTextBox = New System.Windows.Forms.TextBox
        Me.userIDLabel = New System.Windows.Forms.Label
        Me.domainTextBox = New System.Windows.Forms.TextBox
        Me.domainLabel = New System.Windows.Forms.Label
        Me.lockPictureBox = New System.Windows.Forms.PictureBox
        Me.autolockGroupBox = New System.Windows.Forms.GroupBox
        Me.lockdescLabel = New System.Windows.Forms.Label
        Me.lock20RadioButton = New System.Windows.Forms.RadioButton
        Me.lock10RadioButton = New System.Windows.Forms.RadioButton
        Me.lock5RadioButton = New System.Windows.Forms.RadioButton
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.cuspropTabPage.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.custombuttonsGroupBox.SuspendLayout()
        Me.button3GroupBox.SuspendLayout()
        Me.button2GroupBox.SuspendLayout()
        Me.button1GroupBox.SuspendLayout()
        Me.customlinksGroupBox.SuspendLayout()
        Me.link3GroupBox.SuspendLayout()
        Me.link2GroupBox.SuspendLayout()
        Me.link1GroupBox.SuspendLayout()
        Me.autolockTabPage.SuspendLayout()
        Me.environmentGroupBox.SuspendLayout()
        CType(Me.lockPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.autolockGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'okButton
        '
        Me.okButton.Location = New System.Drawing.Point(360, 341)
        Me.okButton.Name = "okButton"
        Me.okButton.Size = New System.Drawing.Size(75, 23)
        Me.okButton.TabIndex = 2
        Me.okButton.Text = "OK"
        Me.ToolTip.SetToolTip(Me.okButton, "Saves changes and exits")
        Me.okButton.UseVisualStyleBackColor = True
        '
        'cancelButton
        '
        Me.cancelButton.Location = New System.Drawing.Point(441, 341)
        Me.cancelButton.Name = "cancelButton"
        Me.cancelButton.Size = New System.Drawing.Size(75, 23)
        Me.cancelButton.TabIndex = 9
        Me.cancelButton.Text = "Cancel"
        Me.ToolTip.SetToolTip(Me.cancelButton, "Cancel changes")
        Me.cancelButton.UseVisualStyleBackColor = True
        '
        'applyButton
        '
        Me.applyButton.Location = New System.Drawing.Point(522, 341)
        Me.applyButton.Name = "applyButton"
        Me.applyButton.Size = New System.Drawing.Size(75, 23)
        Me.applyButton.TabIndex = 10
        Me.applyButton.Text = "Apply"
        Me.ToolTip.SetToolTip(Me.applyButton, "Apply changes")
        Me.applyButton.UseVisualStyleBackColor = True
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.cuspropTabPage)
        Me.TabControl1.Controls.Add(Me.autolockTabPage)
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(594, 332)
        Me.TabControl1.TabIndex = 13
        '
        'cuspropTabPage
        '
        Me.cuspropTabPage.BackColor = System.Drawing.SystemColors.Control
        Me.cuspropTabPage.Controls.Add(Me.GroupBox1)
        Me.cuspropTabPage.Location = New System.Drawing.Point(4, 22)
        Me.cuspropTabPage.Name = "cuspropTabPage"
        Me.cuspropTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.cuspropTabPage.Size = New System.Drawing.Size(586, 306)
        Me.cuspropTabPage.TabIndex = 0
        Me.cuspropTabPage.Text = "Custom Functions"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.custombuttonsGroupBox)
        Me.GroupBox1.Controls.Add(Me.customlinksGroupBox)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(578, 277)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Custom"
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(9, 19)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(563, 18)
        Me.TextBox1.TabIndex = 12
        Me.TextBox1.Text = "Enter a 'Name' to be displayed for your custom button or link.  Enter an 'Action' " & _
            "or 'Link"" for you custom button or link to perform."
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'custombuttonsGroupBox
        '
        Me.custombuttonsGroupBox.Controls.Add(Me.resetbuttonsLinkLabel)
        Me.custombuttonsGroupBox.Controls.Add(Me.button3GroupBox)
        Me.custombuttonsGroupBox.Controls.Add(Me.button2GroupBox)
        Me.custombuttonsGroupBox.Controls.Add(Me.button1GroupBox)
        Me.custombuttonsGroupBox.Location = New System.Drawing.Point(6, 41)
        Me.custombuttonsGroupBox.Name = "custombuttonsGroupBox"
        Me.custombuttonsGroupBox.Size = New System.Drawing.Size(319, 230)
        Me.custombuttonsGroupBox.TabIndex = 7
        Me.custombuttonsGroupBox.TabStop = False
        Me.custombuttonsGroupBox.Text = "Buttons"
        Me.ToolTip.SetToolTip(Me.custombuttonsGroupBox, "Name and Action required for custom buttons")
        '
        'resetbuttonsLinkLabel
        '
        Me.resetbuttonsLinkLabel.AutoSize = True
        Me.resetbuttonsLinkLabel.Location = New System.Drawing.Point(198, 214)
        Me.resetbuttonsLinkLabel.Name = "resetbuttonsLinkLabel"
        Me.resetbuttonsLinkLabel.Size = New System.Drawing.Size(112, 13)
        Me.resetbuttonsLinkLabel.TabIndex = 10
        Me.resetbuttonsLinkLabel.TabStop = True
        Me.resetbuttonsLinkLabel.Text = "Reset Custom Buttons"
        Me.ToolTip.SetToolTip(Me.resetbuttonsLinkLabel, "Resets user created custom buttons")
        '
        'button3GroupBox
        '
        Me.button3GroupBox.Controls.Add(Me.action3Button)
        Me.button3GroupBox.Controls.Add(Me.cus3nameLabel)
        Me.button3GroupBox.Controls.Add(Me.cus3actionLabel)
        Me.button3GroupBox.Controls.Add(Me.cus3actionTextBox)
        Me.button3GroupBox.Controls.Add(Me.cus3nameTextBox)
        Me.button3GroupBox.Location = New System.Drawing.Point(6, 150)
        Me.button3GroupBox.Name = "button3GroupBox"
        Me.button3GroupBox.Size = New System.Drawing.Size(307, 64)
        Me.button3GroupBox.TabIndex = 9
        Me.button3GroupBox.TabStop = False
        Me.button3GroupBox.Text = "Button 3"
        '
        'action3Button
        '
        Me.action3Button.BackgroundImage = CType(resources.GetObject("action3Button.BackgroundImage"), System.Drawing.Image)
        Me.action3Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.action3Button.Location = New System.Drawing.Point(256, 37)
        Me.action3Button.Name = "action3Button"
        Me.action3Button.Size = New System.Drawing.Size(20, 20)
        Me.action3Button.TabIndex = 8
        Me.ToolTip.SetToolTip(Me.action3Button, "Click to search out a custom application for your custom button")
        Me.action3Button.UseVisualStyleBackColor = True
        '
        'cus3nameLabel
        '
        Me.cus3nameLabel.AutoSize = True
        Me.cus3nameLabel.Location = New System.Drawing.Point(6, 17)
        Me.cus3nameLabel.Name = "cus3nameLabel"
        Me.cus3nameLabel.Size = New System.Drawing.Size(35, 13)
        Me.cus3nameLabel.TabIndex = 3
        Me.cus3nameLabel.Text = "Name"
        '
        'cus3actionLabel
        '
        Me.cus3actionLabel.AutoSize = True
        Me.cus3actionLabel.Location = New System.Drawing.Point(6, 40)
        Me.cus3actionLabel.Name = "cus3actionLabel"
        Me.cus3actionLabel.Size = New System.Drawing.Size(37, 13)
        Me.cus3actionLabel.TabIndex = 5
        Me.cus3actionLabel.Text = "Action"
        '
        'cus3actionTextBox
        '
        Me.cus3actionTextBox.Location = New System.Drawing.Point(41, 37)
        Me.cus3actionTextBox.Name = "cus3actionTextBox"
        Me.cus3actionTextBox.Size = New System.Drawing.Size(215, 20)
        Me.cus3actionTextBox.TabIndex = 6
        Me.ToolTip.SetToolTip(Me.cus3actionTextBox, "Name and Action required for custom buttons")
        '
        'cus3nameTextBox
        '
        Me.cus3nameTextBox.Location = New System.Drawing.Point(41, 14)
        Me.cus3nameTextBox.MaxLength = 14
        Me.cus3nameTextBox.Name = "cus3nameTextBox"
        Me.cus3nameTextBox.Size = New System.Drawing.Size(235, 20)
        Me.cus3nameTextBox.TabIndex = 4
        Me.ToolTip.SetToolTip(Me.cus3nameTextBox, "Name and Action required for custom buttons")
        '
        'button2GroupBox
        '
        Me.button2GroupBox.Controls.Add(Me.action2Button)
        Me.button2GroupBox.Controls.Add(Me.cus2nameLabel)
        Me.button2GroupBox.Controls.Add(Me.cus2actionLabel)
        Me.button2GroupBox.Controls.Add(Me.cus2actionTextBox)
        Me.button2GroupBox.Controls.Add(Me.cus2nameTextBox)
        Me.button2GroupBox.Location = New System.Drawing.Point(6, 87)
        Me.button2GroupBox.Name = "button2GroupBox"
        Me.button2GroupBox.Size = New System.Drawing.Size(307, 64)
        Me.button2GroupBox.TabIndex = 8
        Me.button2GroupBox.TabStop = False
        Me.button2GroupBox.Text = "Button 2"
        '
        'action2Button
        '
        Me.action2Button.BackgroundImage = CType(resources.GetObject("action2Button.BackgroundImage"), System.Drawing.Image)
        Me.action2Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.action2Button.Location = New System.Drawing.Point(256, 37)
        Me.action2Button.Name = "action2Button"
        Me.action2Button.Size = New System.Drawing.Size(20, 20)
        Me.action2Button.TabIndex = 8
        Me.ToolTip.SetToolTip(Me.action2Button, "Click to search out a custom application for your custom button")
        Me.action2Button.UseVisualStyleBackColor = True
        '
        'cus2nameLabel
        '
        Me.cus2nameLabel.AutoSize = True
        Me.cus2nameLabel.Location = New System.Drawing.Point(6, 17)
        Me.cus2nameLabel.Name = "cus2nameLabel"
        Me.cus2nameLabel.Size = New System.Drawing.Size(35, 13)
        Me.cus2nameLabel.TabIndex = 3
        Me.cus2nameLabel.Text = "Name"
        '
        'cus2actionLabel
        '
        Me.cus2actionLabel.AutoSize = True
        Me.cus2actionLabel.Location = New System.Drawing.Point(6, 40)
        Me.cus2actionLabel.Name = "cus2actionLabel"
        Me.cus2actionLabel.Size = New System.Drawing.Size(37, 13)
        Me.cus2actionLabel.TabIndex = 5
        Me.cus2actionLabel.Text = "Action"
        '
        'cus2actionTextBox
        '
        Me.cus2actionTextBox.Location = New System.Drawing.Point(41, 37)
        Me.cus2actionTextBox.Name = "cus2actionTextBox"
        Me.cus2actionTextBox.Size = New System.Drawing.Size(215, 20)
        Me.cus2actionTextBox.TabIndex = 6
        Me.ToolTip.SetToolTip(Me.cus2actionTextBox, "Name and Action required for custom buttons")
        '
        'cus2nameTextBox
        '
        Me.cus2nameTextBox.Location = New System.Drawing.Point(41, 14)
        Me.cus2nameTextBox.MaxLength = 14
        Me.cus2nameTextBox.Name = "cus2nameTextBox"
        Me.cus2nameTextBox.Size = New System.Drawing.Size(235, 20)
        Me.cus2nameTextBox.TabIndex = 4
        Me.ToolTip.SetToolTip(Me.cus2nameTextBox, "Name and Action required for custom buttons")
        '
        'button1GroupBox
        '
        Me.button1GroupBox.Controls.Add(Me.action1Button)
        Me.button1GroupBox.Controls.Add(Me.cus1nameLabel)
        Me.button1GroupBox.Controls.Add(Me.cus1actionLabel)
        Me.button1GroupBox.Controls.Add(Me.cus1actionTextBox)
        Me.button1GroupBox.Controls.Add(Me.cus1nameTextBox)
        Me.button1GroupBox.Location = New System.Drawing.Point(6, 19)
        Me.button1GroupBox.Name = "button1GroupBox"
        Me.button1GroupBox.Size = New System.Drawing.Size(307, 64)
        Me.button1GroupBox.TabIndex = 7
        Me.button1GroupBox.TabStop = False
        Me.button1GroupBox.Text = "Button 1"
        '
        'action1Button
        '
        Me.action1Button.BackgroundImage = CType(resources.GetObject("action1Button.BackgroundImage"), System.Drawing.Image)
        Me.action1Button.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.action1Button.Location = New System.Drawing.Point(256, 37)
        Me.action1Button.Name = "action1Button"
        Me.action1Button.Size = New System.Drawing.Size(20, 20)
        Me.action1Button.TabIndex = 7
        Me.ToolTip.SetToolTip(Me.action1Button, "Click to search out a custom application for your custom button")
        Me.action1Button.UseVisualStyleBackColor = True
        '
        'cus1nameLabel
        '
        Me.cus1nameLabel.AutoSize = True
        Me.cus1nameLabel.Location = New System.Drawing.Point(6, 17)
        Me.cus1nameLabel.Name = "cus1nameLabel"
        Me.cus1nameLabel.Size = New System.Drawing.Size(35, 13)
        Me.cus1nameLabel.TabIndex = 3
        Me.cus1nameLabel.Text = "Name"
        '
        'cus1actionLabel
        '
        Me.cus1actionLabel.AutoSize = True
        Me.cus1actionLabel.Location = New System.Drawing.Point(6, 40)
        Me.cus1actionLabel.Name = "cus1actionLabel"
        Me.cus1actionLabel.Size = New System.Drawing.Size(37, 13)
        Me.cus1actionLabel.TabIndex = 5
        Me.cus1actionLabel.Text = "Action"
        '
        'cus1actionTextBox
        '
        Me.cus1actionTextBox.Location = New System.Drawing.Point(41, 37)
        Me.cus1actionTextBox.Name = "cus1actionTextBox"
        Me.cus1actionTextBox.Size = New System.Drawing.Size(215, 20)
        Me.cus1actionTextBox.TabIndex = 6
        Me.ToolTip.SetToolTip(Me.cus1actionTextBox, "Name and Action required for custom buttons")
        '
        'cus1nameTextBox
        '
        Me.cus1nameTextBox.Location = New System.Drawing.Point(41, 14)
        Me.cus1nameTextBox.MaxLength = 14
        Me.cus1nameTextBox.Name = "cus1nameTextBox"
        Me.cus1nameTextBox.Size = New System.Drawing.Size(235, 20)
        Me.cus1nameTextBox.TabIndex = 4
        Me.ToolTip.SetToolTip(Me.cus1nameTextBox, "Name and Action required for custom buttons")
        '
        'customlinksGroupBox
        '
        Me.customlinksGroupBox.Controls.Add(Me.link3GroupBox)
        Me.customlinksGroupBox.Controls.Add(Me.link2GroupBox)
        Me.customlinksGroupBox.Controls.Add(Me.link1GroupBox)
        Me.customlinksGroupBox.Controls.Add(Me.resetlinksLinkLabel)
        Me.customlinksGroupBox.Location = New System.Drawing.Point(343, 41)
        Me.customlinksGroupBox.Name = "customlinksGroupBox"
        Me.customlinksGroupBox.Size = New System.Drawing.Size(229, 230)
        Me.customlinksGroupBox.TabIndex = 11
        Me.customlinksGroupBox.TabStop = False
        Me.customlinksGroupBox.Text = "Links"
        Me.ToolTip.SetToolTip(Me.customlinksGroupBox, "Name and Link required for custom links")
        '
        'link3GroupBox
        '
        Me.link3GroupBox.Controls.Add(Me.link3nameLabel)
        Me.link3GroupBox.Controls.Add(Me.link3linkLabel)
        Me.link3GroupBox.Controls.Add(Me.cuslink3linkTextBox)
        Me.link3GroupBox.Controls.Add(Me.cuslink3nameTextBox)
        Me.link3GroupBox.Location = New System.Drawing.Point(6, 149)
        Me.link3GroupBox.Name = "link3GroupBox"
        Me.link3GroupBox.Size = New System.Drawing.Size(215, 64)
        Me.link3GroupBox.TabIndex = 14
        Me.link3GroupBox.TabStop = False
        Me.link3GroupBox.Text = "Link 3"
        '
        'link3nameLabel
        '
        Me.link3nameLabel.AutoSize = True
        Me.link3nameLabel.Location = New System.Drawing.Point(6, 17)
        Me.link3nameLabel.Name = "link3nameLabel"
        Me.link3nameLabel.Size = New System.Drawing.Size(35, 13)
        Me.link3nameLabel.TabIndex = 3
        Me.link3nameLabel.Text = "Name"
        '
        'link3linkLabel
        '
        Me.link3linkLabel.AutoSize = True
        Me.link3linkLabel.Location = New System.Drawing.Point(14, 40)
        Me.link3linkLabel.Name = "link3linkLabel"
        Me.link3linkLabel.Size = New System.Drawing.Size(27, 13)
        Me.link3linkLabel.TabIndex = 5
        Me.link3linkLabel.Text = "Link"
        '
        'cuslink3linkTextBox
        '
        Me.cuslink3linkTextBox.Location = New System.Drawing.Point(41, 37)
        Me.cuslink3linkTextBox.Name = "cuslink3linkTextBox"
        Me.cuslink3linkTextBox.Size = New System.Drawing.Size(143, 20)
        Me.cuslink3linkTextBox.TabIndex = 6
        Me.ToolTip.SetToolTip(Me.cuslink3linkTextBox, "Name and Link required for custom links")
        '
        'cuslink3nameTextBox
        '
        Me.cuslink3nameTextBox.Location = New System.Drawing.Point(41, 14)
        Me.cuslink3nameTextBox.MaxLength = 14
        Me.cuslink3nameTextBox.Name = "cuslink3nameTextBox"
        Me.cuslink3nameTextBox.Size = New System.Drawing.Size(143, 20)
        Me.cuslink3nameTextBox.TabIndex = 4
        Me.ToolTip.SetToolTip(Me.cuslink3nameTextBox, "Name and Link required for custom links")
        '
        'link2GroupBox
        '
        Me.link2GroupBox.Controls.Add(Me.link2nameLabel)
        Me.link2GroupBox.Controls.Add(Me.link2linkLabel)
        Me.link2GroupBox.Controls.Add(Me.cuslink2linkTextBox)
        Me.link2GroupBox.Controls.Add(Me.cuslink2nameTextBox)
        Me.link2GroupBox.Location = New System.Drawing.Point(6, 83)
        Me.link2GroupBox.Name = "link2GroupBox"
        Me.link2GroupBox.Size = New System.Drawing.Size(215, 64)
        Me.link2GroupBox.TabIndex = 13
        Me.link2GroupBox.TabStop = False
        Me.link2GroupBox.Text = "Link 2"
        '
        'link2nameLabel
        '
        Me.link2nameLabel.AutoSize = True
        Me.link2nameLabel.Location = New System.Drawing.Point(6, 17)
        Me.link2nameLabel.Name = "link2nameLabel"
        Me.link2nameLabel.Size = New System.Drawing.Size(35, 13)
        Me.link2nameLabel.TabIndex = 3
        Me.link2nameLabel.Text = "Name"
        '
        'link2linkLabel
        '
        Me.link2linkLabel.AutoSize = True
        Me.link2linkLabel.Location = New System.Drawing.Point(14, 40)
        Me.link2linkLabel.Name = "link2linkLabel"
        Me.link2linkLabel.Size = New System.Drawing.Size(27, 13)
        Me.link2linkLabel.TabIndex = 5
        Me.link2linkLabel.Text = "Link"
        '
        'cuslink2linkTextBox
        '
        Me.cuslink2linkTextBox.Location = New System.Drawing.Point(41, 37)
        Me.cuslink2linkTextBox.Name = "cuslink2linkTextBox"
        Me.cuslink2linkTextBox.Size = New System.Drawing.Size(143, 20)
        Me.cuslink2linkTextBox.TabIndex = 6
        Me.ToolTip.SetToolTip(Me.cuslink2linkTextBox, "Name and Link required for custom links")
        '
        'cuslink2nameTextBox
        '
        Me.cuslink2nameTextBox.Location = New System.Drawing.Point(41, 14)
        Me.cuslink2nameTextBox.MaxLength = 14
        Me.cuslink2nameTextBox.Name = "cuslink2nameTextBox"
        Me.cuslink2nameTextBox.Size = New System.Drawing.Size(143, 20)
        Me.cuslink2nameTextBox.TabIndex = 4
        Me.ToolTip.SetToolTip(Me.cuslink2nameTextBox, "Name and Link required for custom links")
        '
        'link1GroupBox
        '
        Me.link1GroupBox.Controls.Add(Me.link1nameLabel)
        Me.link1GroupBox.Controls.Add(Me.link1linkLabel)
        Me.link1GroupBox.Controls.Add(Me.cuslink1linkTextBox)
        Me.link1GroupBox.Controls.Add(Me.cuslink1nameTextBox)
        Me.link1GroupBox.Location = New System.Drawing.Point(6, 19)
        Me.link1GroupBox.Name = "link1GroupBox"
        Me.link1GroupBox.Size = New System.Drawing.Size(215, 64)
        Me.link1GroupBox.TabIndex = 12
        Me.link1GroupBox.TabStop = False
        Me.link1GroupBox.Text = "Link 1"
        '
        'link1nameLabel
        '
        Me.link1nameLabel.AutoSize = True
        Me.link1nameLabel.Location = New System.Drawing.Point(6, 17)
        Me.link1nameLabel.Name = "link1nameLabel"
        Me.link1nameLabel.Size = New System.Drawing.Size(35, 13)
        Me.link1nameLabel.TabIndex = 3
        Me.link1nameLabel.Text = "Name"
        '
        'link1linkLabel
        '
        Me.link1linkLabel.AutoSize = True
        Me.link1linkLabel.Location = New System.Drawing.Point(14, 40)
        Me.link1linkLabel.Name = "link1linkLabel"
        Me.link1linkLabel.Size = New System.Drawing.Size(27, 13)
        Me.link1linkLabel.TabIndex = 5
        Me.link1linkLabel.Text = "Link"
        '
        'cuslink1linkTextBox
        '
        Me.cuslink1linkTextBox.Location = New System.Drawing.Point(41, 37)
        Me.cuslink1linkTextBox.Name = "cuslink1linkTextBox"
        Me.cuslink1linkTextBox.Size = New System.Drawing.Size(143, 20)
        Me.cuslink1linkTextBox.TabIndex = 6
        Me.ToolTip.SetToolTip(Me.cuslink1linkTextBox, "Name and Link required for custom links")
        '
        'cuslink1nameTextBox
        '
        Me.cuslink1nameTextBox.Location = New System.Drawing.Point(41, 14)
        Me.cuslink1nameTextBox.MaxLength = 14
        Me.cuslink1nameTextBox.Name = "cuslink1nameTextBox"
        Me.cuslink1nameTextBox.Size = New System.Drawing.Size(143, 20)
        Me.cuslink1nameTextBox.TabIndex = 4
        Me.ToolTip.SetToolTip(Me.cuslink1nameTextBox, "Name and Link required for custom links")
        '
        'resetlinksLinkLabel
        '
        Me.resetlinksLinkLabel.AutoSize = True
        Me.resetlinksLinkLabel.Location = New System.Drawing.Point(117, 214)
        Me.resetlinksLinkLabel.Name = "resetlinksLinkLabel"
        Me.resetlinksLinkLabel.Size = New System.Drawing.Size(101, 13)
        Me.resetlinksLinkLabel.TabIndex = 11
        Me.resetlinksLinkLabel.TabStop = True
        Me.resetlinksLinkLabel.Text = "Reset Custom Links"
        Me.ToolTip.SetToolTip(Me.resetlinksLinkLabel, "Resets user created custom links")
        '
        'autolockTabPage
        '
        Me.autolockTabPage.BackColor = System.Drawing.SystemColors.Control
        Me.autolockTabPage.Controls.Add(Me.environmentGroupBox)
        Me.autolockTabPage.Controls.Add(Me.lockPictureBox)
        Me.autolockTabPage.Controls.Add(Me.autolockGroupBox)
        Me.autolockTabPage.Location = New System.Drawing.Point(4, 22)
        Me.autolockTabPage.Name = "autolockTabPage"
        Me.autolockTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.autolockTabPage.Size = New System.Drawing.Size(586, 306)
        Me.autolockTabPage.TabIndex = 1
        Me.autolockTabPage.Text = "Auto Lock"
        '
        'environmentGroupBox
        '
        Me.environmentGroupBox.Controls.Add(Me.netRadioButton)
        Me.environmentGroupBox.Controls.Add(Me.localRadioButton)
        Me.environmentGroupBox.Controls.Add(Me.userIDTextBox)
        Me.environmentGroupBox.Controls.Add(Me.userIDLabel)
        Me.environmentGroupBox.Controls.Add(Me.domainTextBox)
        Me.environmentGroupBox.Controls.Add(Me.domainLabel)
        Me.environmentGroupBox.Location = New System.Drawing.Point(6, 131)
        Me.environmentGroupBox.Name = "environmentGroupBox"
        Me.environmentGroupBox.Size = New System.Drawing.Size(574, 69)
        Me.environmentGroupBox.TabIndex = 17
        Me.environmentGroupBox.TabStop = False
        Me.environmentGroupBox.Text = "Environment"
        Me.environmentGroupBox.Visible = False
        '
        'netRadioButton
        '
        Me.netRadioButton.AutoSize = True
        Me.netRadioButton.Location = New System.Drawing.Point(391, 42)
        Me.netRadioButton.Name = "netRadioButton"
        Me.netRadioButton.Size = New System.Drawing.Size(136, 17)
        Me.netRadioButton.TabIndex = 1
        Me.netRadioButton.Text = "Network Authentication"
        Me.netRadioButton.UseVisualStyleBackColor = True
        '
        'localRadioButton
        '
        Me.localRadioButton.AutoSize = True
        Me.localRadioButton.Location = New System.Drawing.Point(391, 19)
        Me.localRadioButton.Name = "localRadioButton"
        Me.localRadioButton.Size = New System.Drawing.Size(122, 17)
        Me.localRadioButton.TabIndex = 0
        Me.localRadioButton.TabStop = True
        Me.localRadioButton.Text = "Local Authentication"
        Me.localRadioButton.UseVisualStyleBackColor = True
        '
        'userIDTextBox
        '
        Me.userIDTextBox.Location = New System.Drawing.Point(202, 19)
        Me.userIDTextBox.Name = "userIDTextBox"
        Me.userIDTextBox.Size = New System.Drawing.Size(146, 20)
        Me.userIDTextBox.TabIndex = 3
        '
        'userIDLabel
        '
        Me.userIDLabel.AutoSize = True
        Me.userIDLabel.Location = New System.Drawing.Point(104, 23)
        Me.userIDLabel.Name = "userIDLabel"
        Me.userIDLabel.Size = New System.Drawing.Size(60, 13)
        Me.userIDLabel.TabIndex = 2
        Me.userIDLabel.Text = "User Name"
        '
        'domainTextBox
        '
        Me.domainTextBox.Location = New System.Drawing.Point(202, 43)
        Me.domainTextBox.Name = "domainTextBox"
        Me.domainTextBox.Size = New System.Drawing.Size(146, 20)
        Me.domainTextBox.TabIndex = 0
        '
        'domainLabel
        '
        Me.domainLabel.AutoSize = True
        Me.domainLabel.Location = New System.Drawing.Point(6, 46)
        Me.domainLabel.Name = "domainLabel"
        Me.domainLabel.Size = New System.Drawing.Size(158, 13)
        Me.domainLabel.TabIndex = 1
        Me.domainLabel.Text = "Domain (or local machine name)"
        '
        'lockPictureBox
        '
        Me.lockPictureBox.Image = CType(resources.GetObject("lockPictureBox.Image"), System.Drawing.Image)
        Me.lockPictureBox.Location = New System.Drawing.Point(173, 12)
        Me.lockPictureBox.Name = "lockPictureBox"
        Me.lockPictureBox.Size = New System.Drawing.Size(100, 112)
        Me.lockPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lockPictureBox.TabIndex = 16
        Me.lockPictureBox.TabStop = False
        '
        'autolockGroupBox
        '
        Me.autolockGroupBox.Controls.Add(Me.lockdescLabel)
        Me.autolockGroupBox.Controls.Add(Me.lock20RadioButton)
        Me.autolockGroupBox.Controls.Add(Me.lock10RadioButton)
        Me.autolockGroupBox.Controls.Add(Me.lock5RadioButton)
        Me.autolockGroupBox.Location = New System.Drawing.Point(6, 6)
        Me.autolockGroupBox.Name = "autolockGroupBox"
        Me.autolockGroupBox.Size = New System.Drawing.Size(164, 119)
        Me.autolockGroupBox.TabIndex = 15
        Me.autolockGroupBox.TabStop = False
        Me.autolockGroupBox.Text = "Auto Lock"
        Me.ToolTip.SetToolTip(Me.autolockGroupBox, "Allows user to set idle time lockout." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 5, 10 or 20 minutes of system" & _
                " idle causes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "X-Accnt Launcher to lock panel.")
        '
        'lockdescLabel
        '
        Me.lockdescLabel.Location = New System.Drawing.Point(6, 26)
        Me.lockdescLabel.Name = "lockdescLabel"
        Me.lockdescLabel.Size = New System.Drawing.Size(152, 16)
        Me.lockdescLabel.TabIndex = 3
        Me.lockdescLabel.Text = "Lock X-Accnt Launcher after:"
        '
        'lock20RadioButton
        '
        Me.lock20RadioButton.AutoSize = True
        Me.lock20RadioButton.Checked = True
        Me.lock20RadioButton.Location = New System.Drawing.Point(37, 91)
        Me.lock20RadioButton.Name = "lock20RadioButton"
        Me.lock20RadioButton.Size = New System.Drawing.Size(62, 17)
        Me.lock20RadioButton.TabIndex = 2
        Me.lock20RadioButton.TabStop = True
        Me.lock20RadioButton.Text = "20 Mins"
        Me.lock20RadioButton.UseVisualStyleBackColor = True
        '
        'lock10RadioButton
        '
        Me.lock10RadioButton.AutoSize = True
        Me.lock10RadioButton.Location = New System.Drawing.Point(37, 68)
        Me.lock10RadioButton.Name = "lock10RadioButton"
        Me.lock10RadioButton.Size = New System.Drawing.Size(62, 17)
        Me.lock10RadioButton.TabIndex = 1
        Me.lock10RadioButton.Text = "10 Mins"
        Me.lock10RadioButton.UseVisualStyleBackColor = True
        '
        'lock5RadioButton
        '
        Me.lock5RadioButton.AutoSize = True
        Me.lock5RadioButton.Location = New System.Drawing.Point(37, 45)
        Me.lock5RadioButton.Name = "lock5RadioButton"
        Me.lock5RadioButton.Size = New System.Drawing.Size(56, 17)
        Me.lock5RadioButton.TabIndex = 0
        Me.lock5RadioButton.Text = "5 Mins"
        Me.lock5RadioButton.UseVisualStyleBackColor = True
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog"
        '
        'Properties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(601, 370)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.applyButton)
        Me.Controls.Add(Me.cancelButton)
        Me.Controls.Add(Me.okButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Properties"
        Me.Text = "Properties -- X-Accnt Launcher"
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.cuspropTabPage.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.custombuttonsGroupBox.ResumeLayout(False)
        Me.custombuttonsGroupBox.PerformLayout()
        Me.button3GroupBox.ResumeLayout(False)
        Me.button3GroupBox.PerformLayout()
        Me.button2GroupBox.ResumeLayout(False)
        Me.button2GroupBox.PerformLayout()
        Me.button1GroupBox.ResumeLayout(False)
        Me.button1GroupBox.PerformLayout()
        Me.customlinksGroupBox.ResumeLayout(False)
        Me.customlinksGroupBox.PerformLayout()
        Me.link3GroupBox.ResumeLayout(False)
        Me.link3GroupBox.PerformLayout()
        Me.link2GroupBox.ResumeLayout(False)
        Me.link2GroupBox.PerformLayout()
        Me.link1GroupBox.ResumeLayout(False)
        Me.link1GroupBox.PerformLayout()
        Me.autolockTabPage.ResumeLayout(False)
        Me.environmentGroupBox.ResumeLayout(False)
        Me.environmentGroupBox.PerformLayout()
        CType(Me.lockPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.autolockGroupBox.ResumeLayout(False)
        Me.autolockGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents okButton As System.Windows.Forms.Button
    Friend WithEvents cancelButton As System.Windows.Forms.Button
    Friend WithEvents applyButton As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents cuspropTabPage As System.Windows.Forms.TabPage
    Friend WithEvents autolockTabPage As System.Windows.Forms.TabPage
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents custombuttonsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents resetbuttonsLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents button3GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents cus3nameLabel As System.Windows.Forms.Label
    Friend WithEvents cus3actionLabel As System.Windows.Forms.Label
    Friend WithEvents cus3actionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cus3nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents button2GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents cus2nameLabel As System.Windows.Forms.Label
    Friend WithEvents cus2actionLabel As System.Windows.Forms.Label
    Friend WithEvents cus2actionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cus2nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents button1GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents cus1nameLabel As System.Windows.Forms.Label
    Friend WithEvents cus1actionLabel As System.Windows.Forms.Label
    Friend WithEvents cus1actionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cus1nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents customlinksGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents link3GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents link3nameLabel As System.Windows.Forms.Label
    Friend WithEvents link3linkLabel As System.Windows.Forms.Label
    Friend WithEvents cuslink3linkTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cuslink3nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents link2GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents link2nameLabel As System.Windows.Forms.Label
    Friend WithEvents link2linkLabel As System.Windows.Forms.Label
    Friend WithEvents cuslink2linkTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cuslink2nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents link1GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents link1nameLabel As System.Windows.Forms.Label
    Friend WithEvents link1linkLabel As System.Windows.Forms.Label
    Friend WithEvents cuslink1linkTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cuslink1nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents resetlinksLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents environmentGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents netRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents localRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents userIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents userIDLabel As System.Windows.Forms.Label
    Friend WithEvents domainTextBox As System.Windows.Forms.TextBox
    Friend WithEvents domainLabel As System.Windows.Forms.Label
    Friend WithEvents lockPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents autolockGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lockdescLabel As System.Windows.Forms.Label
    Friend WithEvents lock20RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents lock10RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents lock5RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents action1Button As System.Windows.Forms.Button
    Friend WithEvents action3Button As System.Windows.Forms.Button
    Friend WithEvents action2Button As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
End Class
