''' <summary>
''' Drives the settings dialog against one test device that both Classic ports point at, with the
''' main window open behind it. The tests check that OK saves and applies the choices, that Cancel
''' applies none of them, and that the Test buttons read from the device. Dispose closes every open
''' form, newest first, before stopping the device.
''' </summary>
Public Class SettingsDialogTests
    Implements IDisposable

    Private Shared ReadOnly Registers As String() = {
        "4209 0x6C43", "4210 0x7361", "4211 0x6973", "4212 0x3163",   ' unit name "Classic1", low byte first
        "0x5001 0x010A", "0x5002 0x0302",                             ' its address, 10.1.2.3
        "4114 532", "4115 1204"}
    Private ReadOnly classic As New Device(Registers)

    Public Sub New()
        Device.PointSettingsAt(classic.Port, classic.Port)
        ClassicMain.Show()
        ClassicSettings.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The list is copied first because closing a form takes it out of OpenForms, and reversing
        ' it closes TestRead and the dialog before the main window.
        For Each form As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToList()
            form.Close()
        Next
        classic.Dispose()
    End Sub

    <Fact>
    Public Sub OkSavesTheSettingsAndAppliesThemToTheMainWindow()
        ClassicSettings.Clasic1Name_TextBox.Text = "Shed"
        ClassicSettings.CL1Show_V_In_Check.Checked = True
        ClassicSettings.CL1Show_Watts_Check.Checked = False
        ClassicSettings.AddSecondClassic_CheckBox.Checked = True
        ClassicSettings.C1_UpDate_TimeComboBox.Text = "2"
        ' An odd interval shows that OK resets it to the 5 s first read, while the chosen 2
        ' minutes go to UpdateTime as 2 times 60000 = 120000 ms.
        ClassicMain.myTimer1.Interval = 1234
        ClassicSettings.OK_Button.PerformClick()

        ' Reload reads back what was saved, so the checks below show that OK wrote the settings
        ' out and did not just change them in memory.
        My.Settings.Reload()
        Assert.Equal("Shed", My.Settings.Classic1Name)
        Assert.False(My.Settings.CL1Show_Watts_Check)
        Assert.Equal("00000000", My.Settings.Classic1Ser)     ' a setting that nothing set keeps its default
        Assert.Equal("Shed", ReadValue1.Classic1_Name)
        Assert.Equal(classic.Port.ToString(), ReadValue1.Classic1_Port)
        Assert.StartsWith("Shed   IP :  127.0.0.1:" & classic.Port & "  , ", ClassicMain.Classic1GroupBox.Text)
        Assert.True(ClassicMain.C1Data1.Visible And ClassicMain.C1L1.Visible)
        Assert.False(ClassicMain.C1Data2.Visible Or ClassicMain.C1L2.Visible)
        Assert.True(ClassicMain.Classic2GroupBox.Visible)
        Assert.True(ClassicMain.myTimer1.Enabled)
        Assert.Equal(5000, ClassicMain.myTimer1.Interval)
        Assert.Equal(120000UI, ReadValue1.UpdateTime)
    End Sub

    <Fact>
    Public Sub TheDialogStopsPollingWhileOpenAndCancelAppliesNothing()
        ' Reopening after the saved change lets the dialog load its controls with
        ' AddSecondClassic_check set to True.
        ClassicSettings.Close()
        My.Settings.AddSecondClassic_check = True
        My.Settings.Save()
        ' Kept for comparison after Cancel, since the edits below change both the update time and
        ' the time-out.
        Dim saved As String() = {My.Settings.C1UpDateTime, My.Settings.C1ConTimeOut}
        ClassicSettings.Show()
        Assert.False(ClassicMain.myTimer1.Enabled)
        Assert.True(ClassicSettings.AddSecondClassic_CheckBox.Checked And ClassicSettings.Classic2_GroupBox.Visible)
        ' Each control's rectangle, mapped into the dialog's client area, must fit inside it, so
        ' that no control is laid out beyond the visible part.
        Assert.All({ClassicSettings.OK_Button, ClassicSettings.C1_UpDate_TimeComboBox, ClassicSettings.TestPanel_Button1},
                   Sub(c) Assert.True(ClassicSettings.ClientRectangle.Contains(ClassicSettings.RectangleToClient(c.RectangleToScreen(c.ClientRectangle))), c.Name & " is out of view"))
        ClassicSettings.Clasic1Name_TextBox.Text = "Cancelled"
        ClassicSettings.AddSecondClassic_CheckBox.Checked = False
        ClassicSettings.C1_UpDate_TimeComboBox.Text = "30"
        ClassicSettings.C1ConTimeOutComboBox.SelectedIndex = 8
        ClassicSettings.Cancel_Button.PerformClick()
        Assert.True(ClassicMain.myTimer1.Enabled)
        Assert.DoesNotContain("Cancelled", ClassicMain.Classic1GroupBox.Text)
        Assert.True(My.Settings.AddSecondClassic_check And ClassicMain.Classic2GroupBox.Visible)
        Assert.Equal(saved, {My.Settings.C1UpDateTime, ReadValue1.C1Con_TimeOut})
        ' UpdateTime comes back as the saved minutes times 60000, not as the 30 minutes typed
        ' before Cancel.
        Assert.Equal(CUInt(saved(0) * 60000), ReadValue1.UpdateTime)
    End Sub

    <Fact>
    Public Sub TestClassic1ShowsTheNameAndAddressThatTheDeviceHolds()
        ClassicSettings.TestIp1_Button.PerformClick()
        Assert.Equal("Classic1", ClassicSettings.Clasic1DeviIdLabText.Text)
        Assert.Equal("10.1.2.3", ClassicSettings.C1DevIPLabelTXT.Text)
        ' With the device stopped, the address label falls back to 0.0.0.0.
        classic.Dispose()
        ClassicSettings.TestIp1_Button.PerformClick()
        Assert.Equal("0.0.0.0", ClassicSettings.C1DevIPLabelTXT.Text)
    End Sub

    <Fact>
    Public Sub TestReadListsTheDeviceRegisters()
        ClassicSettings.TestPanel_Button1.PerformClick()
        Assert.Equal("127.0.0.1", TestRead.IP_TextBox.Text)
        TestRead.Register_TextBox.Text = "4114"
        TestRead.Count_TextBox.Text = "0"           ' fails once connected, which must not hold the device
        TestRead.Read_Button.PerformClick()
        ' Address 4116 is not in the register file, so the device returns 0 for it.
        TestRead.Count_TextBox.Text = "3"
        TestRead.Read_Button.PerformClick()
        Assert.Equal({"4114 = 532", "4115 = 1204", "4116 = 0"}, TestRead.Values_ListBox.Items.Cast(Of String)())
        ' A stopped device refuses the connection, and the error label must name the port.
        classic.Dispose()
        TestRead.Read_Button.PerformClick()
        Assert.Contains("Refused Connection On Port :" & classic.Port, TestRead.ExceptionMessage_Label.Text)
    End Sub
End Class
