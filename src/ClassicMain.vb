Public Class ClassicMain
    ''' <summary>
    ''' The last good watts reading of Classic 1 and Classic 2, for the total.
    ''' </summary>
    Private watts(1) As Integer

    Private Sub ClassicMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Location = My.Settings.MyMainFormLocation
        Me.Size = My.Settings.MyMainFormSize
        ClassicSettings.ApplySettings()
        ReadValue1.UpdateTime = My.Settings.C1UpDateTime * 60000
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
        ReadValue1.Display_Aux1Value = If((r(15) And &H4000) <> 0, "On", "Off")
        ReadValue1.Display_Aux2Value = If((r(15) And &H8000) <> 0, "On", "Off")
        watts(classic) = r(4)
        labels(0).Text = ReadValue1.Display_BatVoltValue
        labels(1).Text = (r(1) / 10).ToString("0.0")
        labels(2).Text = (r(2) / 10).ToString("0.0")
        labels(3).Text = (r(3) / 10).ToString("0.0")
        labels(4).Text = r(4)
        labels(5).Text = ReadValue1.Display_ChargStageValue
        labels(6).Text = r(10)
        labels(7).Text = String.Format("{0}:{1:00}:{2:00}", r(23) \ 3600, r(23) \ 60 Mod 60, r(23) Mod 60)
        labels(8).Text = ReadValue1.Display_Aux1Value
        labels(9).Text = ReadValue1.Display_Aux2Value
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
