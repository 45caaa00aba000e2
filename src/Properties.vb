''' <summary>
''' A settings form that copies stored application settings into its controls when it loads and
''' writes them back when Apply runs. Apply checks each custom button and web link as a name/value
''' pair, marks an incomplete pair with the shared ErrorProvider and leaves that pair's stored
''' values alone. Editing a marked field clears its mark. OK clears all marks, runs Apply through
''' the Apply button, then closes only if none of the twelve pair controls got a new mark. The
''' local/network radio buttons write the auth type setting as soon as they change, outside Apply.
''' </summary>
Public Class Properties
    ''' <summary>
    ''' These fields are assigned in Apply just before the matching My.Settings entry is written, so
    ''' they hold the values last accepted there.
    ''' </summary>
    Dim strDomain As String
    Dim strLDAP As String
    Dim blnAuth As Boolean
    Dim strCus1ButtonName As String
    Dim strCus1ButtonAction As String
    Dim strCus2ButtonName As String
    Dim strCus2ButtonAction As String
    Dim strCus3ButtonName As String
    Dim strCus3ButtonAction As String
    Dim strCus1LinkName As String
    Dim strCus1LinkLink As String
    Dim strCus2LinkName As String
    Dim strCus2LinkLink As String
    Dim strCus3LinkName As String
    Dim strCus3LinkLink As String
    Dim intLock As Integer

    Private Sub Properties_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ErrorProvider.Clear()
        domainTextBox.Text = My.Settings.domain
        userIDTextBox.Text = My.Settings.userid
        ' If this check leaves localRadioButton newly checked, its CheckedChanged handler runs and
        ' replaces the domain text just loaded with the machine name.
        If My.Settings.authtype = True Then
            netRadioButton.Checked = True
        Else
            localRadioButton.Checked = True
        End If

        cus1nameTextBox.Text = My.Settings.cus1button_name
        cus1actionTextBox.Text = My.Settings.cus1button_action
        cus2nameTextBox.Text = My.Settings.cus2button_name
        cus2actionTextBox.Text = My.Settings.cus2button_action
        cus3nameTextBox.Text = My.Settings.cus3button_name
        cus3actionTextBox.Text = My.Settings.cus3button_action

        cuslink1nameTextBox.Text = My.Settings.cus1weblink_name
        cuslink1linkTextBox.Text = My.Settings.cus1weblink_link
        cuslink2nameTextBox.Text = My.Settings.cus2weblink_name
        cuslink2linkTextBox.Text = My.Settings.cus2weblink_link
        cuslink3nameTextBox.Text = My.Settings.cus3weblink_name
        cuslink3linkTextBox.Text = My.Settings.cus3weblink_link


        ' Any stored lock value other than "300" or "600", including an empty one, selects the
        ' third option; Apply writes "1200" for that option, so the values match in both
        ' directions.
        If My.Settings.lock = "300" Then
            lock5RadioButton.Checked = True

        ElseIf My.Settings.lock = "600" Then
            lock10RadioButton.Checked = True

        Else
            lock20RadioButton.Checked = True

        End If

    End Sub

    ''' <summary>
    ''' The link TextChanged handlers drop a field's error mark as soon as it is edited, so an old
    ''' message does not linger once the user starts fixing it.
    ''' </summary>
    Private Sub cuslink1nameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cuslink1nameTextBox.TextChanged
        ErrorProvider.SetError(cuslink1nameTextBox, Nothing)
    End Sub

    Private Sub cuslink1linkTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cuslink1linkTextBox.TextChanged
        ErrorProvider.SetError(cuslink1linkTextBox, Nothing)
    End Sub

    Private Sub cuslink2nameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cuslink2nameTextBox.TextChanged
        ErrorProvider.SetError(cuslink2nameTextBox, Nothing)
    End Sub

    Private Sub cuslink2linkTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cuslink2linkTextBox.TextChanged
        ErrorProvider.SetError(cuslink2linkTextBox, Nothing)
    End Sub

    Private Sub cuslink3nameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cuslink3nameTextBox.TextChanged
        ErrorProvider.SetError(cuslink3nameTextBox, Nothing)
    End Sub

    Private Sub cuslink3linkTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cuslink3linkTextBox.TextChanged
        ErrorProvider.SetError(cuslink3linkTextBox, Nothing)
    End Sub

    Private Sub resetlinksLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles resetlinksLinkLabel.LinkClicked
        If MessageBox.Show("This will reset all your custom links." _
        & vbCrLf & "Are you sure?", "Confirm Reset - ", MessageBoxButtons.YesNo, MessageBoxIcon.Hand) = DialogResult.Yes Then
            ' Setting Text raises each box's TextChanged handler; Clear afterwards also removes
            ' marks on the button fields. Only the boxes change here, and settings keep their old
            ' values until Apply runs.
            cuslink1nameTextBox.Text = Nothing
            cuslink1linkTextBox.Text = Nothing
            cuslink2nameTextBox.Text = Nothing
            cuslink2linkTextBox.Text = Nothing
            cuslink3nameTextBox.Text = Nothing
            cuslink3linkTextBox.Text = Nothing
            ErrorProvider.Clear()
        End If
    End Sub

    Private Sub cus1nameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cus1nameTextBox.TextChanged
        ErrorProvider.SetError(cus1nameTextBox, Nothing)
    End Sub

    Private Sub cus1actionTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cus1actionTextBox.TextChanged
        ' Apply puts the missing-action error on the browse button rather than the text box, so
        ' the mark is cleared on that button.
        ErrorProvider.SetError(action1Button, Nothing)
    End Sub

    Private Sub action1Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles action1Button.Click
        Dim OpenFileDialog As New OpenFileDialog
        ' If the user cancels the dialog, the action text is left as it was.
        OpenFileDialog.Filter = "BAT Files(*.bat)|*.bat|CMD Files(*.cmd)|*.cmd|EXE Files(*.exe)|*.exe|MSC Snap-ins(*.msc)|*.msc|All Files|*.*"
        OpenFileDialog.InitialDirectory = "C:\"
        If OpenFileDialog.ShowDialog() = DialogResult.OK Then
            cus1actionTextBox.Text = OpenFileDialog.FileName
        End If
    End Sub

    Private Sub cus2nameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cus2nameTextBox.TextChanged
        ErrorProvider.SetError(cus2nameTextBox, Nothing)
    End Sub

    Private Sub cus2actionTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cus2actionTextBox.TextChanged
        ErrorProvider.SetError(action2Button, Nothing)
    End Sub

    Private Sub action2Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles action2Button.Click
        Dim OpenFileDialog As New OpenFileDialog
        OpenFileDialog.Filter = "BAT Files(*.bat)|*.bat|CMD Files(*.cmd)|*.cmd|EXE Files(*.exe)|*.exe|MSC Snap-ins(*.msc)|*.msc|All Files|*.*"
        OpenFileDialog.InitialDirectory = "C:\"
        If OpenFileDialog.ShowDialog() = DialogResult.OK Then
            cus2actionTextBox.Text = OpenFileDialog.FileName
        End If
    End Sub

    Private Sub cus3nameTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cus3nameTextBox.TextChanged
        ErrorProvider.SetError(cus3nameTextBox, Nothing)
    End Sub

    Private Sub cus3actionTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cus3actionTextBox.TextChanged
        ErrorProvider.SetError(action3Button, Nothing)
    End Sub

    Private Sub action3Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles action3Button.Click
        Dim OpenFileDialog As New OpenFileDialog
        OpenFileDialog.Filter = "BAT Files(*.bat)|*.bat|CMD Files(*.cmd)|*.cmd|EXE Files(*.exe)|*.exe|MSC Snap-ins(*.msc)|*.msc|All Files|*.*"
        OpenFileDialog.InitialDirectory = "C:\"
        If OpenFileDialog.ShowDialog() = DialogResult.OK Then
            cus3actionTextBox.Text = OpenFileDialog.FileName
        End If
    End Sub

    Private Sub resetbuttonsLinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles resetbuttonsLinkLabel.LinkClicked
        If MessageBox.Show("This will reset all your custom buttons." & vbCrLf & "Are you sure?", "Confirm Reset - ", MessageBoxButtons.YesNo, MessageBoxIcon.Hand) = DialogResult.Yes Then
            ' Clearing both fields of a pair makes it valid for Apply, which then stores empty
            ' strings and removes that custom button.
            cus1nameTextBox.Text = Nothing
            cus1actionTextBox.Text = Nothing
            cus2nameTextBox.Text = Nothing
            cus2actionTextBox.Text = Nothing
            cus3nameTextBox.Text = Nothing
            cus3actionTextBox.Text = Nothing
            ErrorProvider.Clear()
        End If
    End Sub

    Private Sub okButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okButton.Click
        ' This runs Apply's validation and save before closing. The form stays open if Apply
        ' marked errors.
        ErrorProvider.Clear()
        ' PerformClick runs Apply's handler synchronously, so its error marks are already in place
        ' when the loop below reads them.
        applyButton.PerformClick()
        ' These are the twelve controls Apply can mark. A single marked control returns early and
        ' keeps the form open so the user can see the message.
        For Each c As Control In {cus1nameTextBox, action1Button, cus2nameTextBox, action2Button, cus3nameTextBox, action3Button, cuslink1nameTextBox, cuslink1linkTextBox, cuslink2nameTextBox, cuslink2linkTextBox, cuslink3nameTextBox, cuslink3linkTextBox}
            If ErrorProvider.GetError(c) <> "" Then Return
        Next
        Me.Close()
    End Sub

    Private Sub cancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelButton.Click
        ' Cancel does not undo a change made through localRadioButton, since that handler already
        ' wrote authtype to the settings.
        Me.Close()
    End Sub

    Private Sub applyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles applyButton.Click
        ' Validation

        ' Buttons

        If cus1nameTextBox.Text = Nothing And cus1actionTextBox.Text <> Nothing Then
            ErrorProvider.SetError(cus1nameTextBox, "Button 'Name' is required when declaring an action.")
        ElseIf cus1actionTextBox.Text = Nothing And cus1nameTextBox.Text <> Nothing Then
            ErrorProvider.SetError(action1Button, "Button 'Action' is required when declaring a name.")
        Else
            strCus1ButtonName = cus1nameTextBox.Text
            strCus1ButtonAction = cus1actionTextBox.Text
            My.Settings.cus1button_name = strCus1ButtonName
            My.Settings.cus1button_action = strCus1ButtonAction

        End If


        ' Each pair is checked separately, so an error in one pair does not stop valid pairs from
        ' being stored and saved below.
        If cus2nameTextBox.Text = Nothing And cus2actionTextBox.Text <> Nothing Then
            ErrorProvider.SetError(cus2nameTextBox, "Button 'Name' is required when declaring an action.")
        ElseIf cus2actionTextBox.Text = Nothing And cus2nameTextBox.Text <> Nothing Then
            ErrorProvider.SetError(action2Button, "Button 'Action' is required when declaring a name.")
        Else
            strCus2ButtonName = cus2nameTextBox.Text
            strCus2ButtonAction = cus2actionTextBox.Text
            My.Settings.cus2button_name = strCus2ButtonName
            My.Settings.cus2button_action = strCus2ButtonAction

        End If


        If cus3nameTextBox.Text = Nothing And cus3actionTextBox.Text <> Nothing Then
            ErrorProvider.SetError(cus3nameTextBox, "Button 'Name' is required when declaring an action.")
        ElseIf cus3actionTextBox.Text = Nothing And cus3nameTextBox.Text <> Nothing Then
            ErrorProvider.SetError(action3Button, "Button 'Action' is required when declaring a name.")
        Else
            strCus3ButtonName = cus3nameTextBox.Text
            strCus3ButtonAction = cus3actionTextBox.Text
            My.Settings.cus3button_name = strCus3ButtonName
            My.Settings.cus3button_action = strCus3ButtonAction

        End If

        ' Links


        If cuslink1nameTextBox.Text = Nothing And cuslink1linkTextBox.Text <> Nothing Then
            ErrorProvider.SetError(cuslink1nameTextBox, "'Name' is required when declaring a link.")
        ElseIf cuslink1linkTextBox.Text = Nothing And cuslink1nameTextBox.Text <> Nothing Then
            ErrorProvider.SetError(cuslink1linkTextBox, "'Link' is required when declaring a name.")
        Else
            strCus1LinkName = cuslink1nameTextBox.Text
            strCus1LinkLink = cuslink1linkTextBox.Text
            My.Settings.cus1weblink_name = strCus1LinkName
            My.Settings.cus1weblink_link = strCus1LinkLink

        End If


        If cuslink2nameTextBox.Text = Nothing And cuslink2linkTextBox.Text <> Nothing Then
            ErrorProvider.SetError(cuslink2nameTextBox, "'Name' is required when declaring a link.")
        ElseIf cuslink2linkTextBox.Text = Nothing And cuslink2nameTextBox.Text <> Nothing Then
            ErrorProvider.SetError(cuslink2linkTextBox, "'Link' is required when declaring a name.")
        Else
            strCus2LinkName = cuslink2nameTextBox.Text
            strCus2LinkLink = cuslink2linkTextBox.Text
            My.Settings.cus2weblink_name = strCus2LinkName
            My.Settings.cus2weblink_link = strCus2LinkLink

        End If

        If cuslink3nameTextBox.Text = Nothing And cuslink3linkTextBox.Text <> Nothing Then
            ErrorProvider.SetError(cuslink3nameTextBox, "'Name' is required when declaring a link.")
        ElseIf cuslink3linkTextBox.Text = Nothing And cuslink3nameTextBox.Text <> Nothing Then
            ErrorProvider.SetError(cuslink3linkTextBox, "'Link' is required when declaring a name.")
        Else
            strCus3LinkName = cuslink3nameTextBox.Text
            strCus3LinkLink = cuslink3linkTextBox.Text
            My.Settings.cus3weblink_name = strCus3LinkName
            My.Settings.cus3weblink_link = strCus3LinkLink

        End If
        ' The domain and auth type are stored without checks. When the local option is chosen, the
        ' domain is the machine name placed there by the radio handler.
        strDomain = domainTextBox.Text
        My.Settings.domain = strDomain
        If netRadioButton.Checked = True Then
            blnAuth = True
        Else
            blnAuth = False
        End If
        My.Settings.authtype = blnAuth

        ' If no lock option is checked, the stored lock value stays unchanged.
        If lock5RadioButton.Checked = True Then
            My.Settings.lock = "300"
        ElseIf lock10RadioButton.Checked = True Then
            My.Settings.lock = "600"
        ElseIf lock20RadioButton.Checked = True Then
            My.Settings.lock = "1200"
        End If


        ' Save

        My.Settings.Save()
        ' AppActivate gives focus to the window with this exact title and raises an error if no
        ' such window is found.
        AppActivate("X-Accnt Launcher -- 3.0!")

    End Sub

    ''' <summary>
    ''' This runs when the radio is checked or unchecked, so it handles both directions. Leaving
    ''' local mode enables the box again but keeps the machine name in it until the user edits it.
    ''' </summary>
    Private Sub localRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles localRadioButton.CheckedChanged
        If localRadioButton.Checked = True Then
            domainTextBox.Enabled = False
            domainTextBox.Text = My.Computer.Name
            My.Settings.authtype = False
        Else
            domainTextBox.Enabled = True
            My.Settings.authtype = True
        End If
    End Sub


End Class
