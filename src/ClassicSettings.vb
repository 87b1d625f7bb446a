''' <summary>
''' A dialog for editing the connection and display settings of one or two Classic units, with
''' changes applied live to the main window and to ReadValue1. Load pauses the main window's timer
''' and syncs the second-unit checkbox. The controls write into My.Settings and ReadValue1 while the
''' dialog is open. OK saves, and Cancel reloads the stored settings. Both then call ApplySettings,
''' and FormClosing restarts the timer. The two test buttons query a unit using whatever address is
''' currently typed in, not the saved one.
''' </summary>
Public Class ClassicSettings
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel skips Save. Reload drops what the bindings and the handlers below already wrote
        ' into My.Settings, and ApplySettings puts the saved values back into ReadValue1.
        My.Settings.Reload()
        ApplySettings()
        ' The result is set before Close so the caller sees Cancel, even though closing also runs
        ' FormClosing.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' The bindings use OnPropertyChanged, so My.Settings already holds the edited values
        ' before this point. Save writes them to disk, and ApplySettings copies them into
        ' ReadValue1.
        Call My.Settings.Save()
        ' The checkbox handler has already written the same value into My.Settings before Save, so
        ' this branch only re-asserts it and the main window's group box.
        If Me.AddSecondClassic_CheckBox.Checked = True Then
            ClassicMain.Classic2GroupBox.Visible = True
            My.Settings.AddSecondClassic_check = True
        Else
            ClassicMain.Classic2GroupBox.Visible = False
            My.Settings.AddSecondClassic_check = False
        End If
        ' ApplySettings sets Classic2GroupBox.Visible again from AddSecondClassic_check, so its
        ' value here matches the branch above.
        ApplySettings()

        ' The old readings are blanked so values from the previous address or visibility setup
        ' don't sit under the new caption until the next poll fills them in.
        ClassicMain.BatVoltLabel.Text = ""
        ClassicMain.ChargeStateLabel.Text = ""
        ClassicMain.C1Data1.Text = ""
        ClassicMain.C1Data2.Text = ""
        ClassicMain.C1Data3.Text = ""
        ClassicMain.C1Data4.Text = ""
        ClassicMain.C1Data5.Text = ""
        ClassicMain.C1Data6.Text = ""
        ClassicMain.C1Data7.Text = ""
        ClassicMain.C1Data8.Text = ""

        ClassicMain.C2DatBatVolt.Text = ""
        ClassicMain.C2DataChrState.Text = ""
        ClassicMain.C2Data1.Text = ""
        ClassicMain.C2Data2.Text = ""
        ClassicMain.C2Data3.Text = ""
        ClassicMain.C2Data4.Text = ""
        ClassicMain.C2Data5.Text = ""
        ClassicMain.C2Data6.Text = ""
        ClassicMain.C2Data7.Text = ""

        Me.Close()

    End Sub


    ''' <summary>
    ''' Copies the saved settings into ReadValue1 and applies them to the main window's captions,
    ''' readings and second Classic. OK, Cancel and the main window's Load run it.
    ''' </summary>
    Friend Shared Sub ApplySettings()
        ' Only the stored values are copied here. A value that a combo box handler pushed into
        ' ReadValue1 without its binding updating My.Settings gets overwritten.
        ReadValue1.Classic1_Ip = My.Settings.Classic1IP
        ReadValue1.Classic1_Port = My.Settings.Classic1Port
        ReadValue1.Classic1_Name = My.Settings.Classic1Name
        ReadValue1.C1Con_TimeOut = My.Settings.C1ConTimeOut
        ReadValue1.C1UpDate_Time = My.Settings.C1UpDateTime

        ReadValue1.Classic2_Ip = My.Settings.Classic2IP
        ReadValue1.Classic2_Port = My.Settings.Classic2Port
        ReadValue1.Classic2_Name = My.Settings.Classic2Name
        ReadValue1.C2Con_TimeOut = My.Settings.C2ConTimeOut
        ' The caption looks like "Name   IP :  host:port  , 3:15 PM". The time is when the
        ' settings were applied, not when data was last read.
        ClassicMain.Classic1GroupBox.Text = ReadValue1.Classic1_Name + "   IP :  " + ReadValue1.Classic1_Ip + ":" + ReadValue1.Classic1_Port + "  , " + TimeOfDay.ToShortTimeString
        '
        '  Set the visability of Data Boxes
        '
        If My.Settings.CL1Show_V_In_Check = True Then ClassicMain.C1Data1.Visible = True : ClassicMain.C1L1.Visible = True Else ClassicMain.C1Data1.Visible = False : ClassicMain.C1L1.Visible = False
        ' Each flag shows or hides a data box and its caption label together. For example,
        ' CL1Show_Watts_Check = False hides both C1Data2 and C1L2.
        If My.Settings.CL1Show_Watts_Check = True Then ClassicMain.C1Data2.Visible = True : ClassicMain.C1L2.Visible = True Else ClassicMain.C1Data2.Visible = False : ClassicMain.C1L2.Visible = False
        If My.Settings.Cl1Show_A_out_Check = True Then ClassicMain.C1Data3.Visible = True : ClassicMain.C1L3.Visible = True Else ClassicMain.C1Data3.Visible = False : ClassicMain.C1L3.Visible = False
        If My.Settings.CL1Show_KwhDay_Check = True Then ClassicMain.C1Data4.Visible = True : ClassicMain.C1L4.Visible = True Else ClassicMain.C1Data4.Visible = False : ClassicMain.C1L4.Visible = False
        If My.Settings.CL1AmpHours_Day_Check = True Then ClassicMain.C1Data5.Visible = True : ClassicMain.C1L5.Visible = True Else ClassicMain.C1Data5.Visible = False : ClassicMain.C1L5.Visible = False
        ' Charge state has no separate caption label, so only the one control is toggled.
        If My.Settings.CL1Charge_Status_Check = True Then ClassicMain.ChargeStateLabel.Visible = True Else ClassicMain.ChargeStateLabel.Visible = False
        If My.Settings.CL1AUX_Check = True Then ClassicMain.CL1AUX_TableLayoutPanel.Visible = True : ClassicMain.AUXLabel1.Visible = True Else ClassicMain.CL1AUX_TableLayoutPanel.Visible = False : ClassicMain.AUXLabel1.Visible = False
        If My.Settings.CL1Float_Time_Check = True Then ClassicMain.C1Data6.Visible = True : ClassicMain.C1L6.Visible = True Else ClassicMain.C1Data6.Visible = False : ClassicMain.C1L6.Visible = False

        ' This flag toggles C1Data8 together with TotWattsBox.
        If My.Settings.CL18_Unused_Check = True Then ClassicMain.C1Data8.Visible = True : ClassicMain.TotWattsBox.Visible = True Else ClassicMain.C1Data8.Visible = False : ClassicMain.TotWattsBox.Visible = False

        ' The group box follows the setting directly. The caption on the next line is still built
        ' when the box is hidden, so it is current once shown.
        ClassicMain.Classic2GroupBox.Visible = My.Settings.AddSecondClassic_check
        ClassicMain.Classic2GroupBox.Text = ReadValue1.Classic2_Name + "   IP :  " + ReadValue1.Classic2_Ip + ":" + ReadValue1.Classic2_Port + "  , " + TimeOfDay.ToShortTimeString

        ' The second unit's flags follow the same show-or-hide pairing. Battery voltage and charge
        ' state here each have a label and a data box.
        If My.Settings.CL2Show_V_Bat_Check = True Then ClassicMain.C2LBatv.Visible = True : ClassicMain.C2DatBatVolt.Visible = True Else ClassicMain.C2LBatv.Visible = False : ClassicMain.C2DatBatVolt.Visible = False
        If My.Settings.CL2Charge_Status_Check = True Then ClassicMain.C2DataChrState.Visible = True : ClassicMain.Cl2ChrgStatLab.Visible = True Else ClassicMain.C2DataChrState.Visible = False : ClassicMain.Cl2ChrgStatLab.Visible = False
        If My.Settings.CL2Show_V_In_Check = True Then ClassicMain.C2Data1.Visible = True : ClassicMain.C2L1.Visible = True Else ClassicMain.C2Data1.Visible = False : ClassicMain.C2L1.Visible = False
        If My.Settings.CL2Show_Watts_Check = True Then ClassicMain.C2Data2.Visible = True : ClassicMain.C2L2.Visible = True Else ClassicMain.C2Data2.Visible = False : ClassicMain.C2L2.Visible = False
        If My.Settings.Cl2Show_A_out_Check = True Then ClassicMain.C2Data3.Visible = True : ClassicMain.C2L3.Visible = True Else ClassicMain.C2Data3.Visible = False : ClassicMain.C2L3.Visible = False
        If My.Settings.CL2Show_KwhDay_Check = True Then ClassicMain.C2Data4.Visible = True : ClassicMain.C2L4.Visible = True Else ClassicMain.C2Data4.Visible = False : ClassicMain.C2L4.Visible = False
        If My.Settings.CL2AmpHours_Day_Check = True Then ClassicMain.C2Data5.Visible = True : ClassicMain.C2L5.Visible = True Else ClassicMain.C2Data5.Visible = False : ClassicMain.C2L5.Visible = False

        If My.Settings.CL2AUX_Check = True Then ClassicMain.CL2AUX_TableLayoutPanel.Visible = True : ClassicMain.AUXC2Label.Visible = True Else ClassicMain.CL2AUX_TableLayoutPanel.Visible = False : ClassicMain.AUXC2Label.Visible = False

        If My.Settings.CL2Float_Time_Check = True Then ClassicMain.C2Data6.Visible = True : ClassicMain.C2L6.Visible = True Else ClassicMain.C2Data6.Visible = False : ClassicMain.C2L6.Visible = False
        If My.Settings.CL2_TempBat_Checked = True Then ClassicMain.C2Data7.Visible = True : ClassicMain.C2L7.Visible = True Else ClassicMain.C2Data7.Visible = False : ClassicMain.C2L7.Visible = False
    End Sub

    Private Sub ClassicSettings_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' C1UpDateTime is in minutes, so 5 becomes 300000 ms in UpdateTime. The timer itself
        ' restarts at 5000 ms, so the first tick comes five seconds after the dialog closes. This
        ' runs for OK, for Cancel, and for closing from the title bar.
        ReadValue1.UpdateTime = My.Settings.C1UpDateTime * 60000
        ClassicMain.myTimer1.Interval = 5000
        ClassicMain.myTimer1.Enabled = True
        ClassicMain.myTimer1.Start()
    End Sub

    Private Sub ClassicSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The poll timer is stopped while the dialog is open, so readings aren't taken with
        ' half-edited settings. FormClosing restarts it.
        ClassicMain.myTimer1.Enabled = False
        ClassicMain.myTimer1.Stop()
        ' Setting CheckState raises CheckedChanged when the state actually changes. That handler
        ' writes the same value back into My.Settings and the group boxes, so the outcome is
        ' unchanged.
        If My.Settings.AddSecondClassic_check = True Then
            Me.Classic2_GroupBox.Visible = True
            ClassicMain.Classic2GroupBox.Visible = True
            Me.AddSecondClassic_CheckBox.CheckState = CheckState.Checked
        Else
            Me.Classic2_GroupBox.Visible = False
            ClassicMain.Classic2GroupBox.Visible = False
            Me.AddSecondClassic_CheckBox.CheckState = CheckState.Unchecked
        End If

    End Sub

    Private Sub TestPanel_Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestPanel_Button1.Click
        ' TestRead is shown as a non-modal form, so this dialog stays usable while it is open.
        TestRead.Visible = True

    End Sub


    Private Sub AddSecondClassic_CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddSecondClassic_CheckBox.CheckedChanged


        ' The change shows in the main window at once, before OK. Cancel undoes it through Reload
        ' and ApplySettings.
        If Me.AddSecondClassic_CheckBox.Checked = True Then
            ClassicMain.Classic2GroupBox.Visible = True
            My.Settings.AddSecondClassic_check = True
            Classic2_GroupBox.Visible = True
        Else

            Classic2_GroupBox.Visible = False
            ClassicMain.Classic2GroupBox.Visible = False
            My.Settings.AddSecondClassic_check = False
        End If

    End Sub


    Private Sub TestIp1_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestIp1_Button.Click
        ' The typed address and port go into ReadValue1's shared connection fields, which are also
        ' used for this test read. They stay set after the test, until something else assigns
        ' them.
        ReadValue1.ipAddress = Classic1IP_TextBox.Text
        ReadValue1.tcpPort = Classic1Port_TextBox.Text
        ' The unit number passed to GetIdName and GetUnitIp matches this test button: 1 here, 2
        ' for the second button.
        Clasic1DeviIdLabText.Text = ReadValue1.GetIdName(1)
        C1DevIPLabelTXT.Text = ReadValue1.GetUnitIp(1)
    End Sub

    Private Sub TestIp2_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestIp2_Button.Click
        ' This mirrors the first test button, using the second unit's text boxes and labels.
        ReadValue1.ipAddress = Classic2IP_TextBox.Text
        ReadValue1.tcpPort = Classic2Port_TextBox.Text
        Clasic2DeviIdLabText.Text = ReadValue1.GetIdName(2)
        C2DevIPLabelTXT.Text = ReadValue1.GetUnitIp(2)
    End Sub

    Private Sub C2ConTimeOutComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2ConTimeOutComboBox.SelectedIndexChanged
        ' Text already holds the newly selected item when SelectedIndexChanged fires, so
        ' ReadValue1 gets the chosen timeout immediately.
        ReadValue1.C2Con_TimeOut = Me.C2ConTimeOutComboBox.Text
    End Sub

    Private Sub C1ConTimeOutComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1ConTimeOutComboBox.SelectedIndexChanged
        ' This applies the timeout to ReadValue1 at once, before OK. Cancel rolls it back.
        ReadValue1.C1Con_TimeOut = Me.C1ConTimeOutComboBox.Text
    End Sub

    Private Sub C1_UpDate_TimeComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1_UpDate_TimeComboBox.SelectedIndexChanged
        ' The new interval goes into ReadValue1 at once. However, FormClosing computes UpdateTime
        ' from My.Settings.C1UpDateTime, not from this field.
        ReadValue1.C1UpDate_Time = Me.C1_UpDate_TimeComboBox.Text

    End Sub
End Class
