<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClassicMain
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
        Me.Classic1GroupBox = New System.Windows.Forms.GroupBox
        Me.Classic2GroupBox = New System.Windows.Forms.GroupBox
        Me.CL1AUX_TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel
        Me.CL2AUX_TableLayoutPanel = New System.Windows.Forms.TableLayoutPanel
        Me.C1Aux1Label = New System.Windows.Forms.Label
        Me.C1Aux2Label = New System.Windows.Forms.Label
        Me.C2Aux1Label = New System.Windows.Forms.Label
        Me.C2Aux2Label = New System.Windows.Forms.Label
        Me.BatVoltLabel = New System.Windows.Forms.Label
        Me.ChargeStateLabel = New System.Windows.Forms.Label
        Me.AUXLabel1 = New System.Windows.Forms.Label
        Me.C1L1 = New System.Windows.Forms.Label
        Me.C1Data1 = New System.Windows.Forms.Label
        Me.C1L2 = New System.Windows.Forms.Label
        Me.C1Data2 = New System.Windows.Forms.Label
        Me.C1L3 = New System.Windows.Forms.Label
        Me.C1Data3 = New System.Windows.Forms.Label
        Me.C1L4 = New System.Windows.Forms.Label
        Me.C1Data4 = New System.Windows.Forms.Label
        Me.C1L5 = New System.Windows.Forms.Label
        Me.C1Data5 = New System.Windows.Forms.Label
        Me.C1L6 = New System.Windows.Forms.Label
        Me.C1Data6 = New System.Windows.Forms.Label
        Me.C1Data8 = New System.Windows.Forms.Label
        Me.C1Data7 = New System.Windows.Forms.Label
        Me.C2LBatv = New System.Windows.Forms.Label
        Me.C2DatBatVolt = New System.Windows.Forms.Label
        Me.Cl2ChrgStatLab = New System.Windows.Forms.Label
        Me.C2DataChrState = New System.Windows.Forms.Label
        Me.C2L1 = New System.Windows.Forms.Label
        Me.C2Data1 = New System.Windows.Forms.Label
        Me.C2L2 = New System.Windows.Forms.Label
        Me.C2Data2 = New System.Windows.Forms.Label
        Me.C2L3 = New System.Windows.Forms.Label
        Me.C2Data3 = New System.Windows.Forms.Label
        Me.C2L4 = New System.Windows.Forms.Label
        Me.C2Data4 = New System.Windows.Forms.Label
        Me.C2L5 = New System.Windows.Forms.Label
        Me.C2Data5 = New System.Windows.Forms.Label
        Me.C2L6 = New System.Windows.Forms.Label
        Me.C2Data6 = New System.Windows.Forms.Label
        Me.C2L7 = New System.Windows.Forms.Label
        Me.C2Data7 = New System.Windows.Forms.Label
        Me.AUXC2Label = New System.Windows.Forms.Label
        Me.ExceptionMessageTextLabel = New System.Windows.Forms.Label
        Me.TotWattsBox = New System.Windows.Forms.PictureBox
        Me.Settings_Button = New System.Windows.Forms.Button
        Me.myTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Classic1GroupBox.SuspendLayout()
        Me.Classic2GroupBox.SuspendLayout()
        Me.CL1AUX_TableLayoutPanel.SuspendLayout()
        Me.CL2AUX_TableLayoutPanel.SuspendLayout()
        CType(Me.TotWattsBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Classic1GroupBox
        '
        Me.Classic1GroupBox.Controls.Add(Me.BatVoltLabel)
        Me.Classic1GroupBox.Controls.Add(Me.ChargeStateLabel)
        Me.Classic1GroupBox.Controls.Add(Me.AUXLabel1)
        Me.Classic1GroupBox.Controls.Add(Me.C1L1)
        Me.Classic1GroupBox.Controls.Add(Me.C1Data1)
        Me.Classic1GroupBox.Controls.Add(Me.C1L2)
        Me.Classic1GroupBox.Controls.Add(Me.C1Data2)
        Me.Classic1GroupBox.Controls.Add(Me.C1L3)
        Me.Classic1GroupBox.Controls.Add(Me.C1Data3)
        Me.Classic1GroupBox.Controls.Add(Me.C1L4)
        Me.Classic1GroupBox.Controls.Add(Me.C1Data4)
        Me.Classic1GroupBox.Controls.Add(Me.C1L5)
        Me.Classic1GroupBox.Controls.Add(Me.C1Data5)
        Me.Classic1GroupBox.Controls.Add(Me.C1L6)
        Me.Classic1GroupBox.Controls.Add(Me.C1Data6)
        Me.Classic1GroupBox.Controls.Add(Me.C1Data8)
        Me.Classic1GroupBox.Controls.Add(Me.C1Data7)
        Me.Classic1GroupBox.Controls.Add(Me.CL1AUX_TableLayoutPanel)
        Me.Classic1GroupBox.Controls.Add(Me.TotWattsBox)
        Me.Classic1GroupBox.ForeColor = System.Drawing.Color.Navy
        Me.Classic1GroupBox.Location = New System.Drawing.Point(6, 3)
        Me.Classic1GroupBox.Name = "Classic1GroupBox"
        Me.Classic1GroupBox.Size = New System.Drawing.Size(350, 108)
        Me.Classic1GroupBox.TabStop = False
        Me.Classic1GroupBox.Text = "Classic 1"
        '
        'Classic2GroupBox
        '
        Me.Classic2GroupBox.Controls.Add(Me.C2LBatv)
        Me.Classic2GroupBox.Controls.Add(Me.C2DatBatVolt)
        Me.Classic2GroupBox.Controls.Add(Me.Cl2ChrgStatLab)
        Me.Classic2GroupBox.Controls.Add(Me.C2DataChrState)
        Me.Classic2GroupBox.Controls.Add(Me.C2L1)
        Me.Classic2GroupBox.Controls.Add(Me.C2Data1)
        Me.Classic2GroupBox.Controls.Add(Me.C2L2)
        Me.Classic2GroupBox.Controls.Add(Me.C2Data2)
        Me.Classic2GroupBox.Controls.Add(Me.C2L3)
        Me.Classic2GroupBox.Controls.Add(Me.C2Data3)
        Me.Classic2GroupBox.Controls.Add(Me.C2L4)
        Me.Classic2GroupBox.Controls.Add(Me.C2Data4)
        Me.Classic2GroupBox.Controls.Add(Me.C2L5)
        Me.Classic2GroupBox.Controls.Add(Me.C2Data5)
        Me.Classic2GroupBox.Controls.Add(Me.C2L6)
        Me.Classic2GroupBox.Controls.Add(Me.C2Data6)
        Me.Classic2GroupBox.Controls.Add(Me.C2L7)
        Me.Classic2GroupBox.Controls.Add(Me.C2Data7)
        Me.Classic2GroupBox.Controls.Add(Me.AUXC2Label)
        Me.Classic2GroupBox.Controls.Add(Me.CL2AUX_TableLayoutPanel)
        Me.Classic2GroupBox.ForeColor = System.Drawing.Color.Navy
        Me.Classic2GroupBox.Location = New System.Drawing.Point(360, 3)
        Me.Classic2GroupBox.Name = "Classic2GroupBox"
        Me.Classic2GroupBox.Size = New System.Drawing.Size(350, 108)
        Me.Classic2GroupBox.TabStop = False
        Me.Classic2GroupBox.Text = "Classic 2"
        '
        'CL1AUX_TableLayoutPanel
        '
        Me.CL1AUX_TableLayoutPanel.ColumnCount = 2
        Me.CL1AUX_TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL1AUX_TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL1AUX_TableLayoutPanel.Controls.Add(Me.C1Aux1Label, 0, 0)
        Me.CL1AUX_TableLayoutPanel.Controls.Add(Me.C1Aux2Label, 1, 0)
        Me.CL1AUX_TableLayoutPanel.Location = New System.Drawing.Point(216, 28)
        Me.CL1AUX_TableLayoutPanel.Name = "CL1AUX_TableLayoutPanel"
        Me.CL1AUX_TableLayoutPanel.RowCount = 1
        Me.CL1AUX_TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.CL1AUX_TableLayoutPanel.Size = New System.Drawing.Size(128, 16)
        '
        'CL2AUX_TableLayoutPanel
        '
        Me.CL2AUX_TableLayoutPanel.ColumnCount = 2
        Me.CL2AUX_TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL2AUX_TableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.CL2AUX_TableLayoutPanel.Controls.Add(Me.C2Aux1Label, 0, 0)
        Me.CL2AUX_TableLayoutPanel.Controls.Add(Me.C2Aux2Label, 1, 0)
        Me.CL2AUX_TableLayoutPanel.Location = New System.Drawing.Point(278, 62)
        Me.CL2AUX_TableLayoutPanel.Name = "CL2AUX_TableLayoutPanel"
        Me.CL2AUX_TableLayoutPanel.RowCount = 1
        Me.CL2AUX_TableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.CL2AUX_TableLayoutPanel.Size = New System.Drawing.Size(66, 16)
        '
        'C1Aux1Label
        '
        Me.C1Aux1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Aux1Label.Margin = New System.Windows.Forms.Padding(0)
        Me.C1Aux1Label.Name = "C1Aux1Label"
        Me.C1Aux1Label.Text = "Off"
        '
        'C1Aux2Label
        '
        Me.C1Aux2Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Aux2Label.Margin = New System.Windows.Forms.Padding(0)
        Me.C1Aux2Label.Name = "C1Aux2Label"
        Me.C1Aux2Label.Text = "Off"
        '
        'C2Aux1Label
        '
        Me.C2Aux1Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C2Aux1Label.Margin = New System.Windows.Forms.Padding(0)
        Me.C2Aux1Label.Name = "C2Aux1Label"
        Me.C2Aux1Label.Text = "Off"
        '
        'C2Aux2Label
        '
        Me.C2Aux2Label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C2Aux2Label.Margin = New System.Windows.Forms.Padding(0)
        Me.C2Aux2Label.Name = "C2Aux2Label"
        Me.C2Aux2Label.Text = "Off"
        '
        'BatVoltLabel
        '
        Me.BatVoltLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatVoltLabel.Location = New System.Drawing.Point(6, 14)
        Me.BatVoltLabel.Name = "BatVoltLabel"
        Me.BatVoltLabel.Size = New System.Drawing.Size(80, 28)
        '
        'ChargeStateLabel
        '
        Me.ChargeStateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargeStateLabel.Location = New System.Drawing.Point(90, 22)
        Me.ChargeStateLabel.Name = "ChargeStateLabel"
        Me.ChargeStateLabel.Size = New System.Drawing.Size(110, 14)
        '
        'AUXLabel1
        '
        Me.AUXLabel1.Location = New System.Drawing.Point(216, 14)
        Me.AUXLabel1.Name = "AUXLabel1"
        Me.AUXLabel1.Size = New System.Drawing.Size(128, 14)
        Me.AUXLabel1.Text = "AUX 1 / 2"
        '
        'C1L1
        '
        Me.C1L1.Location = New System.Drawing.Point(6, 48)
        Me.C1L1.Name = "C1L1"
        Me.C1L1.Size = New System.Drawing.Size(68, 14)
        Me.C1L1.Text = "V In"
        '
        'C1Data1
        '
        Me.C1Data1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1Data1.Location = New System.Drawing.Point(6, 62)
        Me.C1Data1.Name = "C1Data1"
        Me.C1Data1.Size = New System.Drawing.Size(66, 14)
        '
        'C1L2
        '
        Me.C1L2.Location = New System.Drawing.Point(74, 48)
        Me.C1L2.Name = "C1L2"
        Me.C1L2.Size = New System.Drawing.Size(68, 14)
        Me.C1L2.Text = "Watts"
        '
        'C1Data2
        '
        Me.C1Data2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1Data2.Location = New System.Drawing.Point(74, 62)
        Me.C1Data2.Name = "C1Data2"
        Me.C1Data2.Size = New System.Drawing.Size(66, 14)
        '
        'C1L3
        '
        Me.C1L3.Location = New System.Drawing.Point(142, 48)
        Me.C1L3.Name = "C1L3"
        Me.C1L3.Size = New System.Drawing.Size(68, 14)
        Me.C1L3.Text = "A out"
        '
        'C1Data3
        '
        Me.C1Data3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1Data3.Location = New System.Drawing.Point(142, 62)
        Me.C1Data3.Name = "C1Data3"
        Me.C1Data3.Size = New System.Drawing.Size(66, 14)
        '
        'C1L4
        '
        Me.C1L4.Location = New System.Drawing.Point(210, 48)
        Me.C1L4.Name = "C1L4"
        Me.C1L4.Size = New System.Drawing.Size(68, 14)
        Me.C1L4.Text = "Kwh Day"
        '
        'C1Data4
        '
        Me.C1Data4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1Data4.Location = New System.Drawing.Point(210, 62)
        Me.C1Data4.Name = "C1Data4"
        Me.C1Data4.Size = New System.Drawing.Size(66, 14)
        '
        'C1L5
        '
        Me.C1L5.Location = New System.Drawing.Point(278, 48)
        Me.C1L5.Name = "C1L5"
        Me.C1L5.Size = New System.Drawing.Size(68, 14)
        Me.C1L5.Text = "AmpHours Day"
        '
        'C1Data5
        '
        Me.C1Data5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1Data5.Location = New System.Drawing.Point(278, 62)
        Me.C1Data5.Name = "C1Data5"
        Me.C1Data5.Size = New System.Drawing.Size(66, 14)
        '
        'C1L6
        '
        Me.C1L6.Location = New System.Drawing.Point(6, 78)
        Me.C1L6.Name = "C1L6"
        Me.C1L6.Size = New System.Drawing.Size(68, 14)
        Me.C1L6.Text = "Float Time"
        '
        'C1Data6
        '
        Me.C1Data6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1Data6.Location = New System.Drawing.Point(6, 92)
        Me.C1Data6.Name = "C1Data6"
        Me.C1Data6.Size = New System.Drawing.Size(66, 14)
        '
        'C1Data8
        '
        Me.C1Data8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1Data8.Location = New System.Drawing.Point(102, 92)
        Me.C1Data8.Name = "C1Data8"
        Me.C1Data8.Size = New System.Drawing.Size(66, 14)
        '
        'C1Data7
        '
        Me.C1Data7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1Data7.Location = New System.Drawing.Point(278, 92)
        Me.C1Data7.Name = "C1Data7"
        Me.C1Data7.Size = New System.Drawing.Size(66, 14)
        '
        'C2LBatv
        '
        Me.C2LBatv.Location = New System.Drawing.Point(6, 14)
        Me.C2LBatv.Name = "C2LBatv"
        Me.C2LBatv.Size = New System.Drawing.Size(68, 14)
        Me.C2LBatv.Text = "Bat V"
        '
        'C2DatBatVolt
        '
        Me.C2DatBatVolt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2DatBatVolt.Location = New System.Drawing.Point(6, 28)
        Me.C2DatBatVolt.Name = "C2DatBatVolt"
        Me.C2DatBatVolt.Size = New System.Drawing.Size(66, 14)
        '
        'Cl2ChrgStatLab
        '
        Me.Cl2ChrgStatLab.Location = New System.Drawing.Point(74, 14)
        Me.Cl2ChrgStatLab.Name = "Cl2ChrgStatLab"
        Me.Cl2ChrgStatLab.Size = New System.Drawing.Size(68, 14)
        Me.Cl2ChrgStatLab.Text = "Charge State"
        '
        'C2DataChrState
        '
        Me.C2DataChrState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2DataChrState.Location = New System.Drawing.Point(74, 28)
        Me.C2DataChrState.Name = "C2DataChrState"
        Me.C2DataChrState.Size = New System.Drawing.Size(66, 14)
        '
        'C2L1
        '
        Me.C2L1.Location = New System.Drawing.Point(142, 14)
        Me.C2L1.Name = "C2L1"
        Me.C2L1.Size = New System.Drawing.Size(68, 14)
        Me.C2L1.Text = "V In"
        '
        'C2Data1
        '
        Me.C2Data1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2Data1.Location = New System.Drawing.Point(142, 28)
        Me.C2Data1.Name = "C2Data1"
        Me.C2Data1.Size = New System.Drawing.Size(66, 14)
        '
        'C2L2
        '
        Me.C2L2.Location = New System.Drawing.Point(210, 14)
        Me.C2L2.Name = "C2L2"
        Me.C2L2.Size = New System.Drawing.Size(68, 14)
        Me.C2L2.Text = "Watts"
        '
        'C2Data2
        '
        Me.C2Data2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2Data2.Location = New System.Drawing.Point(210, 28)
        Me.C2Data2.Name = "C2Data2"
        Me.C2Data2.Size = New System.Drawing.Size(66, 14)
        '
        'C2L3
        '
        Me.C2L3.Location = New System.Drawing.Point(278, 14)
        Me.C2L3.Name = "C2L3"
        Me.C2L3.Size = New System.Drawing.Size(68, 14)
        Me.C2L3.Text = "A out"
        '
        'C2Data3
        '
        Me.C2Data3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2Data3.Location = New System.Drawing.Point(278, 28)
        Me.C2Data3.Name = "C2Data3"
        Me.C2Data3.Size = New System.Drawing.Size(66, 14)
        '
        'C2L4
        '
        Me.C2L4.Location = New System.Drawing.Point(6, 48)
        Me.C2L4.Name = "C2L4"
        Me.C2L4.Size = New System.Drawing.Size(68, 14)
        Me.C2L4.Text = "Kwh Day"
        '
        'C2Data4
        '
        Me.C2Data4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2Data4.Location = New System.Drawing.Point(6, 62)
        Me.C2Data4.Name = "C2Data4"
        Me.C2Data4.Size = New System.Drawing.Size(66, 14)
        '
        'C2L5
        '
        Me.C2L5.Location = New System.Drawing.Point(74, 48)
        Me.C2L5.Name = "C2L5"
        Me.C2L5.Size = New System.Drawing.Size(68, 14)
        Me.C2L5.Text = "AmpHours Day"
        '
        'C2Data5
        '
        Me.C2Data5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2Data5.Location = New System.Drawing.Point(74, 62)
        Me.C2Data5.Name = "C2Data5"
        Me.C2Data5.Size = New System.Drawing.Size(66, 14)
        '
        'C2L6
        '
        Me.C2L6.Location = New System.Drawing.Point(142, 48)
        Me.C2L6.Name = "C2L6"
        Me.C2L6.Size = New System.Drawing.Size(68, 14)
        Me.C2L6.Text = "Float Time"
        '
        'C2Data6
        '
        Me.C2Data6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2Data6.Location = New System.Drawing.Point(142, 62)
        Me.C2Data6.Name = "C2Data6"
        Me.C2Data6.Size = New System.Drawing.Size(66, 14)
        '
        'C2L7
        '
        Me.C2L7.Location = New System.Drawing.Point(210, 48)
        Me.C2L7.Name = "C2L7"
        Me.C2L7.Size = New System.Drawing.Size(68, 14)
        Me.C2L7.Text = "Temp Bat"
        '
        'C2Data7
        '
        Me.C2Data7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C2Data7.Location = New System.Drawing.Point(210, 62)
        Me.C2Data7.Name = "C2Data7"
        Me.C2Data7.Size = New System.Drawing.Size(66, 14)
        '
        'AUXC2Label
        '
        Me.AUXC2Label.Location = New System.Drawing.Point(278, 48)
        Me.AUXC2Label.Name = "AUXC2Label"
        Me.AUXC2Label.Size = New System.Drawing.Size(68, 14)
        Me.AUXC2Label.Text = "AUX 1 / 2"
        '
        'ExceptionMessageTextLabel
        '
        Me.ExceptionMessageTextLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.ExceptionMessageTextLabel.Location = New System.Drawing.Point(6, 114)
        Me.ExceptionMessageTextLabel.Name = "ExceptionMessageTextLabel"
        Me.ExceptionMessageTextLabel.Size = New System.Drawing.Size(620, 14)
        '
        'TotWattsBox
        '
        Me.TotWattsBox.Image = My.Resources.Resources.totalwatt
        Me.TotWattsBox.Location = New System.Drawing.Point(78, 88)
        Me.TotWattsBox.Name = "TotWattsBox"
        Me.TotWattsBox.Size = New System.Drawing.Size(20, 20)
        Me.TotWattsBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TotWattsBox.TabStop = False
        '
        'Settings_Button
        '
        Me.Settings_Button.Location = New System.Drawing.Point(635, 111)
        Me.Settings_Button.Name = "Settings_Button"
        Me.Settings_Button.Size = New System.Drawing.Size(75, 22)
        Me.Settings_Button.Text = "Settings"
        Me.Settings_Button.UseVisualStyleBackColor = True
        '
        'myTimer1
        '
        Me.myTimer1.Interval = 5000
        '
        'ClassicMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(713, 135)
        Me.Controls.Add(Me.Settings_Button)
        Me.Controls.Add(Me.ExceptionMessageTextLabel)
        Me.Controls.Add(Me.Classic2GroupBox)
        Me.Controls.Add(Me.Classic1GroupBox)
        Me.Name = "ClassicMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Classic Status Monitor"
        Me.CL1AUX_TableLayoutPanel.ResumeLayout(False)
        Me.CL2AUX_TableLayoutPanel.ResumeLayout(False)
        Me.Classic1GroupBox.ResumeLayout(False)
        Me.Classic2GroupBox.ResumeLayout(False)
        CType(Me.TotWattsBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Classic1GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Classic2GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents CL1AUX_TableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CL2AUX_TableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents C1Aux1Label As System.Windows.Forms.Label
    Friend WithEvents C1Aux2Label As System.Windows.Forms.Label
    Friend WithEvents C2Aux1Label As System.Windows.Forms.Label
    Friend WithEvents C2Aux2Label As System.Windows.Forms.Label
    Friend WithEvents BatVoltLabel As System.Windows.Forms.Label
    Friend WithEvents ChargeStateLabel As System.Windows.Forms.Label
    Friend WithEvents AUXLabel1 As System.Windows.Forms.Label
    Friend WithEvents C1L1 As System.Windows.Forms.Label
    Friend WithEvents C1Data1 As System.Windows.Forms.Label
    Friend WithEvents C1L2 As System.Windows.Forms.Label
    Friend WithEvents C1Data2 As System.Windows.Forms.Label
    Friend WithEvents C1L3 As System.Windows.Forms.Label
    Friend WithEvents C1Data3 As System.Windows.Forms.Label
    Friend WithEvents C1L4 As System.Windows.Forms.Label
    Friend WithEvents C1Data4 As System.Windows.Forms.Label
    Friend WithEvents C1L5 As System.Windows.Forms.Label
    Friend WithEvents C1Data5 As System.Windows.Forms.Label
    Friend WithEvents C1L6 As System.Windows.Forms.Label
    Friend WithEvents C1Data6 As System.Windows.Forms.Label
    Friend WithEvents C1Data8 As System.Windows.Forms.Label
    Friend WithEvents C1Data7 As System.Windows.Forms.Label
    Friend WithEvents C2LBatv As System.Windows.Forms.Label
    Friend WithEvents C2DatBatVolt As System.Windows.Forms.Label
    Friend WithEvents Cl2ChrgStatLab As System.Windows.Forms.Label
    Friend WithEvents C2DataChrState As System.Windows.Forms.Label
    Friend WithEvents C2L1 As System.Windows.Forms.Label
    Friend WithEvents C2Data1 As System.Windows.Forms.Label
    Friend WithEvents C2L2 As System.Windows.Forms.Label
    Friend WithEvents C2Data2 As System.Windows.Forms.Label
    Friend WithEvents C2L3 As System.Windows.Forms.Label
    Friend WithEvents C2Data3 As System.Windows.Forms.Label
    Friend WithEvents C2L4 As System.Windows.Forms.Label
    Friend WithEvents C2Data4 As System.Windows.Forms.Label
    Friend WithEvents C2L5 As System.Windows.Forms.Label
    Friend WithEvents C2Data5 As System.Windows.Forms.Label
    Friend WithEvents C2L6 As System.Windows.Forms.Label
    Friend WithEvents C2Data6 As System.Windows.Forms.Label
    Friend WithEvents C2L7 As System.Windows.Forms.Label
    Friend WithEvents C2Data7 As System.Windows.Forms.Label
    Friend WithEvents AUXC2Label As System.Windows.Forms.Label
    Friend WithEvents ExceptionMessageTextLabel As System.Windows.Forms.Label
    Friend WithEvents TotWattsBox As System.Windows.Forms.PictureBox
    Friend WithEvents Settings_Button As System.Windows.Forms.Button
    Friend WithEvents myTimer1 As System.Windows.Forms.Timer
End Class
