Imports System.Reflection

Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' Register values are tenths where the window shows one decimal, so 532 gives 53.2 V. 0x0400
    ''' puts charge state 4 (BulkMppt) in the high byte, 0x4000 is the AUX 1 bit, and 3725 seconds
    ''' of float time show as 1:02:05.
    ''' </summary>
    Private ReadOnly classic1 As New Device({"4114 532", "4115 1204", "4116 215", "4117 87", "4118 1150", "4119 0x0400",
                                            "4124 163", "4129 0x4000", "4137 3725"})
    ''' <summary>
    ''' Classic 2 also sets address 4131, which is read as temperature: 0xFFCC is 65484, which less
    ''' 65536 is -52, shown as -5.2. Its watts of 260 plus Classic 1's 1150 give the total of 1410.
    ''' </summary>
    Private ReadOnly classic2 As New Device({"4114 268", "4115 655", "4116 98", "4117 31", "4118 260", "4119 0x0500",
                                            "4124 40", "4129 0x8000", "4131 0xFFCC", "4137 59"})

    Public Sub New()
        Device.PointSettingsAt(classic1.Port, classic2.Port)
        My.Settings.AddSecondClassic_check = True
        My.Settings.CL1Show_Watts_Check = True
        ' Half a minute becomes an interval of 0.5 times 60000 = 30000 ms once the first tick has
        ' run.
        My.Settings.C1UpDateTime = "0.5"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ClassicMain.Close()
        classic1.Dispose()
        classic2.Dispose()
    End Sub

    Private Shared Sub Tick()
        ' Calls the timer's non-public OnTick by reflection, so myTimer1_Tick runs at once instead
        ' of after the 5 s first interval.
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ClassicMain.myTimer1, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub OneTickFillsTheReadingsOfBothClassics()
        ClassicMain.Show()
        Tick()
        Dim m As ClassicMain = ClassicMain
        Assert.Equal({"53.2", "120.4", "1150", "21.5", "8.7", "163", "1:02:05", "BulkMppt", "On", "Off"},
                     {m.BatVoltLabel.Text, m.C1Data1.Text, m.C1Data2.Text, m.C1Data3.Text, m.C1Data4.Text, m.C1Data5.Text, m.C1Data6.Text, m.ChargeStateLabel.Text, m.C1Aux1Label.Text, m.C1Aux2Label.Text})
        Assert.Equal({"26.8", "65.5", "260", "9.8", "3.1", "40", "0:00:59", "-5.2", "Float", "Off", "On"},
                     {m.C2DatBatVolt.Text, m.C2Data1.Text, m.C2Data2.Text, m.C2Data3.Text, m.C2Data4.Text, m.C2Data5.Text, m.C2Data6.Text, m.C2Data7.Text, m.C2DataChrState.Text, m.C2Aux1Label.Text, m.C2Aux2Label.Text})
        Assert.Equal("1410", m.C1Data8.Text)
        Assert.Equal(30000, m.myTimer1.Interval)
    End Sub

    <Fact>
    Public Sub ATickThatIsRefusedKeepsTheReadingsAndShowsTheError()
        ' With only Classic 1 polled, the total is its own 1150 watts, and the failed second tick
        ' must leave both that total and its labels as they were.
        My.Settings.AddSecondClassic_check = False
        ClassicMain.Show()
        Tick()
        classic1.Dispose()
        Tick()
        Assert.Equal("53.2", ClassicMain.BatVoltLabel.Text)
        Assert.Equal("1150", ClassicMain.C1Data8.Text)
        Assert.Contains("Refused Connection On Port :" & classic1.Port, ClassicMain.ExceptionMessageTextLabel.Text)
    End Sub

    <Fact>
    Public Sub LoadShowsTheSavedChoicesAndClosingKeepsThePlace()
        ' Hiding the watts reading must hide its caption C1L2 as well, while the other Classic 1
        ' readings stay shown.
        My.Settings.CL1Show_Watts_Check = False
        My.Settings.MyMainFormLocation = New Point(123, 45)
        My.Settings.Classic2Name = "Barn"
        ClassicMain.Show()
        Assert.Equal(New Point(123, 45), ClassicMain.Location)
        Assert.False(ClassicMain.C1Data2.Visible Or ClassicMain.C1L2.Visible)
        Assert.True(ClassicMain.C1Data1.Visible)
        Assert.True(ClassicMain.Classic2GroupBox.Visible)
        Assert.StartsWith("Barn   IP :  127.0.0.1:" & classic2.Port & "  , ", ClassicMain.Classic2GroupBox.Text)
        Assert.True(ClassicMain.myTimer1.Enabled)
        Assert.Equal(5000, ClassicMain.myTimer1.Interval)
        ClassicMain.Location = New Point(200, 100)
        ClassicMain.Close()
        Assert.Equal(New Point(200, 100), My.Settings.MyMainFormLocation)
    End Sub
End Class
