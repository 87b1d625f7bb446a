Public Class ClassicMain
    ''' <summary>
    ''' The last good watts reading of Classic 1 and Classic 2, for the total.
    ''' </summary>
    Private watts(1) As Integer

    Private Sub ClassicMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Location = My.Settings.MyMainFormLocation
        Me.Size = My.Settings.MyMainFormSize
        ReadValue1.Classic1_Ip = My.Settings.Classic1IP
        ReadValue1.Classic1_Port = My.Settings.Classic1Port
        ReadValue1.Classic1_Name = My.Settings.Classic1Name
        ReadValue1.C1Con_TimeOut = My.Settings.C1ConTimeOut
        ReadValue1.C1UpDate_Time = My.Settings.C1UpDateTime
        ReadValue1.Classic2_Ip = My.Settings.Classic2IP
        ReadValue1.Classic2_Port = My.Settings.Classic2Port
        ReadValue1.Classic2_Name = My.Settings.Classic2Name
        ReadValue1.C2Con_TimeOut = My.Settings.C2ConTimeOut
        ReadValue1.UpdateTime = My.Settings.C1UpDateTime * 60000
        Classic1GroupBox.Text = ReadValue1.Classic1_Name + "   IP :  " + ReadValue1.Classic1_Ip + ":" + ReadValue1.Classic1_Port + "  , " + TimeOfDay.ToShortTimeString
        Classic2GroupBox.Text = ReadValue1.Classic2_Name + "   IP :  " + ReadValue1.Classic2_Ip + ":" + ReadValue1.Classic2_Port + "  , " + TimeOfDay.ToShortTimeString
        Classic2GroupBox.Visible = My.Settings.AddSecondClassic_check
        ' The same choices as the settings dialog's OK applies.
        C1Data1.Visible = My.Settings.CL1Show_V_In_Check : C1L1.Visible = My.Settings.CL1Show_V_In_Check
        C1Data2.Visible = My.Settings.CL1Show_Watts_Check : C1L2.Visible = My.Settings.CL1Show_Watts_Check
        C1Data3.Visible = My.Settings.Cl1Show_A_out_Check : C1L3.Visible = My.Settings.Cl1Show_A_out_Check
        C1Data4.Visible = My.Settings.CL1Show_KwhDay_Check : C1L4.Visible = My.Settings.CL1Show_KwhDay_Check
        C1Data5.Visible = My.Settings.CL1AmpHours_Day_Check : C1L5.Visible = My.Settings.CL1AmpHours_Day_Check
        ChargeStateLabel.Visible = My.Settings.CL1Charge_Status_Check
        CL1AUG_TableLayoutPa.Visible = My.Settings.CL1AUX_Check : AUXLabel1.Visible = My.Settings.CL1AUX_Check
        C1Data6.Visible = My.Settings.CL1Float_Time_Check : C1L6.Visible = My.Settings.CL1Float_Time_Check
        C1Data8.Visible = My.Settings.CL18_Unused_Check : TotWattsBox.Visible = My.Settings.CL18_Unused_Check
        C2DatBatVolt.Visible = My.Settings.CL2Show_V_Bat_Check : C2LBatv.Visible = My.Settings.CL2Show_V_Bat_Check
        C2DataChrState.Visible = My.Settings.CL2Charge_Status_Check : Cl2ChrgStatLab.Visible = My.Settings.CL2Charge_Status_Check
        C2Data1.Visible = My.Settings.CL2Show_V_In_Check : C2L1.Visible = My.Settings.CL2Show_V_In_Check
        C2Data2.Visible = My.Settings.CL2Show_Watts_Check : C2L2.Visible = My.Settings.CL2Show_Watts_Check
        C2Data3.Visible = My.Settings.Cl2Show_A_out_Check : C2L3.Visible = My.Settings.Cl2Show_A_out_Check
        C2Data4.Visible = My.Settings.CL2Show_KwhDay_Check : C2L4.Visible = My.Settings.CL2Show_KwhDay_Check
        C2Data5.Visible = My.Settings.CL2AmpHours_Day_Check : C2L5.Visible = My.Settings.CL2AmpHours_Day_Check
        CL2AUG_TableLayoutPanelTableLayoutPanel.Visible = My.Settings.CL2AUX_Check : AUXC2Label.Visible = My.Settings.CL2AUX_Check
        C2Data6.Visible = My.Settings.CL2Float_Time_Check : C2L6.Visible = My.Settings.CL2Float_Time_Check
        C2Data7.Visible = My.Settings.CL2_TempBat_Checked : C2L7.Visible = My.Settings.CL2_TempBat_Checked
        myTimer1.Interval = 5000
        myTimer1.Start()
    End Sub

    ''' <summary>
    ''' The first read comes 5 s after the start or after the settings dialog closes, later ones at
    ''' the chosen update time.
    ''' </summary>
    Private Sub myTimer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myTimer1.Tick
        ReadClassic(0, ReadValue1.Classic1_Ip, ReadValue1.Classic1_Port, {BatVoltLabel, C1Data1, C1Data3, C1Data4, C1Data2, ChargeStateLabel, C1Data5, C1Data6, C1Aux1Label, C1Aux2Label})
        Dim total As Integer = watts(0)
        If My.Settings.AddSecondClassic_check Then
            If ReadClassic(1, ReadValue1.Classic2_Ip, ReadValue1.Classic2_Port, {C2DatBatVolt, C2Data1, C2Data3, C2Data4, C2Data2, C2DataChrState, C2Data5, C2Data6, C2Aux1Label, C2Aux2Label}) Then
                Dim temperature As Integer = ReadValue1.ReturnedRegisters(17)
                ' The register holds a signed value, so temperatures below zero read as 65535 down.
                If temperature > &H7FFF Then temperature -= &H10000
                C2Data7.Text = (temperature / 10).ToString("0.0")
            End If
            total += watts(1)
        End If
        C1Data8.Text = total
        myTimer1.Interval = ReadValue1.UpdateTime
    End Sub

    ''' <summary>
    ''' Reads one Classic's block from wire address 4114 into its labels, in the order battery volts,
    ''' V In, A out, kWh today, watts, charge state, amp-hours today, float time, AUX 1 and AUX 2.
    ''' A failed read leaves the labels as they are and returns False.
    ''' </summary>
    Private Function ReadClassic(ByVal classic As Integer, ByVal ip As String, ByVal port As String, ByVal labels As Label()) As Boolean
        ReadValue1.ipAddress = ip
        ReadValue1.tcpPort = port
        ReadValue1.ReadRegisterValues(4114, 24)
        Dim r As Integer() = ReadValue1.ReturnedRegisters
        If r.Length <> 24 Then Return False
        ReadValue1.Display_BatVoltValue = (r(0) / 10).ToString("0.0")
        ReadValue1.Display_ChargStageValue = ReadValue1.ChargeState(r(5) >> 8)
        ReadValue1.Display_Aug1Value = If((r(15) And &H4000) <> 0, "On", "Off")
        ReadValue1.Display_Aug2Value = If((r(15) And &H8000) <> 0, "On", "Off")
        watts(classic) = r(4)
        labels(0).Text = ReadValue1.Display_BatVoltValue
        labels(1).Text = (r(1) / 10).ToString("0.0")
        labels(2).Text = (r(2) / 10).ToString("0.0")
        labels(3).Text = (r(3) / 10).ToString("0.0")
        labels(4).Text = r(4)
        labels(5).Text = ReadValue1.Display_ChargStageValue
        labels(6).Text = r(10)
        labels(7).Text = String.Format("{0}:{1:00}:{2:00}", r(23) \ 3600, r(23) \ 60 Mod 60, r(23) Mod 60)
        labels(8).Text = ReadValue1.Display_Aug1Value
        labels(9).Text = ReadValue1.Display_Aug2Value
        Return True
    End Function

    Private Sub ClassicMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.MyMainFormLocation = Me.Location
        My.Settings.MyMainFormSize = Me.Size
    End Sub

    Private Sub Settings_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Settings_Button.Click
        ClassicSettings.ShowDialog()
    End Sub
End Class
