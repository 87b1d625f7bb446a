<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClassicSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ClassicSettings))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.Classic1_GroupBox = New System.Windows.Forms.GroupBox
        Me.CL1AUX_Check = New System.Windows.Forms.CheckBox
        Me.CL1AmpHours_Day_Check = New System.Windows.Forms.CheckBox
        Me.CL1Charge_Status_Check = New System.Windows.Forms.CheckBox
        Me.CL1Float_Time_Check = New System.Windows.Forms.CheckBox
        Me.CL18_Unused_Check = New System.Windows.Forms.CheckBox
        Me.CL1Show_KwhDay_Check = New System.Windows.Forms.CheckBox
        Me.Cl1Show_A_out_Check = New System.Windows.Forms.CheckBox
        Me.CL1Show_Watts_Check = New System.Windows.Forms.CheckBox
        Me.CL1Show_V_In_Check = New System.Windows.Forms.CheckBox
        Me.AddSecondClassic_CheckBox = New System.Windows.Forms.CheckBox
        Me.TestIp1_Button = New System.Windows.Forms.Button
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Classic1IP_TextBox = New System.Windows.Forms.TextBox
        Me.Clasic1Name_TextBox = New System.Windows.Forms.TextBox
        Me.Classic1Port_TextBox = New System.Windows.Forms.TextBox
        Me.IPAdd1_Label = New System.Windows.Forms.Label
        Me.Name_Label = New System.Windows.Forms.Label
        Me.Port1_Label = New System.Windows.Forms.Label
        Me.Clasic1DeviIdLabText = New System.Windows.Forms.Label
        Me.UnitsTCP_IPLabel4 = New System.Windows.Forms.Label
        Me.C1ConTimeOutComboBox = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.C1DevIPLabelTXT = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.SerLabel1 = New System.Windows.Forms.Label
        Me.TestPanel_Button1 = New System.Windows.Forms.Button
        Me.Classic2_GroupBox = New System.Windows.Forms.GroupBox
        Me.CL2Show_V_Bat_Check = New System.Windows.Forms.CheckBox
        Me.CL2AUX_Check = New System.Windows.Forms.CheckBox
        Me.CL2AmpHours_Day_Check = New System.Windows.Forms.CheckBox
        Me.CL2Charge_Status_Check = New System.Windows.Forms.CheckBox
        Me.CL2Float_Time_Check = New System.Windows.Forms.CheckBox
        Me.CL2_TempBat_Checked = New System.Windows.Forms.CheckBox
        Me.CL2Show_KwhDay_Check = New System.Windows.Forms.CheckBox
        Me.Cl2Show_A_out_Check = New System.Windows.Forms.CheckBox
        Me.C2DevIPLabelTXT = New System.Windows.Forms.Label
        Me.CL2Show_Watts_Check = New System.Windows.Forms.CheckBox
        Me.CL2Show_V_In_Check = New System.Windows.Forms.CheckBox
        Me.AddThirdClassic_CheckBox = New System.Windows.Forms.CheckBox
        Me.TestIp2_Button = New System.Windows.Forms.Button
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Classic2IP_TextBox = New System.Windows.Forms.TextBox
        Me.Clasic2Name_TextBox = New System.Windows.Forms.TextBox
        Me.Classic2Port_TextBox = New System.Windows.Forms.TextBox
        Me.IPAdd2_Label = New System.Windows.Forms.Label
        Me.Port2_Label = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Clasic2DeviIdLabText = New System.Windows.Forms.Label
        Me.C2ConTimeOutComboBox = New System.Windows.Forms.ComboBox
        Me.C1_UpDate_TimeComboBox = New System.Windows.Forms.ComboBox
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Classic1_GroupBox.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Classic2_GroupBox.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 54.65839!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.34161!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 139.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(369, 292)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(230, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(43, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(132, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(55, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'Classic1_GroupBox
        '
        Me.Classic1_GroupBox.BackgroundImage = CType(resources.GetObject("Classic1_GroupBox.BackgroundImage"), System.Drawing.Image)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1AUX_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1AmpHours_Day_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1Charge_Status_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1Float_Time_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.CL18_Unused_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1Show_KwhDay_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.Cl1Show_A_out_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1Show_Watts_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.CL1Show_V_In_Check)
        Me.Classic1_GroupBox.Controls.Add(Me.AddSecondClassic_CheckBox)
        Me.Classic1_GroupBox.Controls.Add(Me.TestIp1_Button)
        Me.Classic1_GroupBox.Controls.Add(Me.TableLayoutPanel2)
        Me.Classic1_GroupBox.Controls.Add(Me.C1DevIPLabelTXT)
        Me.Classic1_GroupBox.ForeColor = System.Drawing.Color.Navy
        Me.Classic1_GroupBox.Location = New System.Drawing.Point(12, 12)
        Me.Classic1_GroupBox.Name = "Classic1_GroupBox"
        Me.Classic1_GroupBox.Size = New System.Drawing.Size(641, 126)
        Me.Classic1_GroupBox.TabIndex = 1
        Me.Classic1_GroupBox.TabStop = False
        Me.Classic1_GroupBox.Text = "Classic 1 Settings"
        '
        'CL1AUX_Check
        '
        Me.CL1AUX_Check.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL1AUX_Check.AutoSize = True
        Me.CL1AUX_Check.BackgroundImage = CType(resources.GetObject("CL1AUX_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL1AUX_Check.Checked = My.MySettings.Default.CL1AUX_Check
        Me.CL1AUX_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL1AUX_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL1AUX_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL1AUX_Check.Location = New System.Drawing.Point(246, 91)
        Me.CL1AUX_Check.Name = "CL1AUX_Check"
        Me.CL1AUX_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL1AUX_Check.TabIndex = 19
        Me.CL1AUX_Check.Text = "Show_AUX"
        Me.CL1AUX_Check.UseVisualStyleBackColor = True
        '
        'CL1AmpHours_Day_Check
        '
        Me.CL1AmpHours_Day_Check.AutoSize = True
        Me.CL1AmpHours_Day_Check.BackgroundImage = CType(resources.GetObject("CL1AmpHours_Day_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL1AmpHours_Day_Check.Checked = My.MySettings.Default.CL1AmpHours_Day_Check
        Me.CL1AmpHours_Day_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL1AmpHours_Day_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL1AmpHours_Day_Check.Location = New System.Drawing.Point(140, 91)
        Me.CL1AmpHours_Day_Check.Name = "CL1AmpHours_Day_Check"
        Me.CL1AmpHours_Day_Check.Size = New System.Drawing.Size(100, 17)
        Me.CL1AmpHours_Day_Check.TabIndex = 18
        Me.CL1AmpHours_Day_Check.Text = "AmpHours_Day"
        Me.CL1AmpHours_Day_Check.UseVisualStyleBackColor = True
        '
        'CL1Charge_Status_Check
        '
        Me.CL1Charge_Status_Check.AutoSize = True
        Me.CL1Charge_Status_Check.BackgroundImage = CType(resources.GetObject("CL1Charge_Status_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL1Charge_Status_Check.Checked = My.MySettings.Default.CL1Charge_Status_Check
        Me.CL1Charge_Status_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL1Charge_Status_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL1Charge_Status_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL1Charge_Status_Check.Location = New System.Drawing.Point(411, 68)
        Me.CL1Charge_Status_Check.Name = "CL1Charge_Status_Check"
        Me.CL1Charge_Status_Check.Size = New System.Drawing.Size(129, 17)
        Me.CL1Charge_Status_Check.TabIndex = 17
        Me.CL1Charge_Status_Check.Text = "Show_Charge_Status"
        Me.CL1Charge_Status_Check.UseVisualStyleBackColor = True
        '
        'CL1Float_Time_Check
        '
        Me.CL1Float_Time_Check.AutoSize = True
        Me.CL1Float_Time_Check.BackgroundImage = CType(resources.GetObject("CL1Float_Time_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL1Float_Time_Check.Checked = My.MySettings.Default.CL1Float_Time_Check
        Me.CL1Float_Time_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL1Float_Time_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL1Float_Time_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL1Float_Time_Check.Location = New System.Drawing.Point(344, 91)
        Me.CL1Float_Time_Check.Name = "CL1Float_Time_Check"
        Me.CL1Float_Time_Check.Size = New System.Drawing.Size(111, 17)
        Me.CL1Float_Time_Check.TabIndex = 16
        Me.CL1Float_Time_Check.Text = "Show_Float_Time"
        Me.CL1Float_Time_Check.UseVisualStyleBackColor = True
        '
        'CL18_Unused_Check
        '
        Me.CL18_Unused_Check.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL18_Unused_Check.AutoSize = True
        Me.CL18_Unused_Check.BackgroundImage = CType(resources.GetObject("CL18_Unused_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL18_Unused_Check.Checked = My.MySettings.Default.CL18_Unused_Check
        Me.CL18_Unused_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL18_Unused_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL18_Unused_Check.Location = New System.Drawing.Point(461, 91)
        Me.CL18_Unused_Check.Name = "CL18_Unused_Check"
        Me.CL18_Unused_Check.Size = New System.Drawing.Size(114, 17)
        Me.CL18_Unused_Check.TabIndex = 15
        Me.CL18_Unused_Check.Text = "Show_Total Watts"
        Me.CL18_Unused_Check.UseVisualStyleBackColor = True
        '
        'CL1Show_KwhDay_Check
        '
        Me.CL1Show_KwhDay_Check.AutoSize = True
        Me.CL1Show_KwhDay_Check.BackgroundImage = CType(resources.GetObject("CL1Show_KwhDay_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL1Show_KwhDay_Check.Checked = My.MySettings.Default.CL1Show_KwhDay_Check
        Me.CL1Show_KwhDay_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL1Show_KwhDay_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL1Show_KwhDay_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL1Show_KwhDay_Check.Location = New System.Drawing.Point(299, 68)
        Me.CL1Show_KwhDay_Check.Name = "CL1Show_KwhDay_Check"
        Me.CL1Show_KwhDay_Check.Size = New System.Drawing.Size(99, 17)
        Me.CL1Show_KwhDay_Check.TabIndex = 14
        Me.CL1Show_KwhDay_Check.Text = "Show_KwhDay"
        Me.CL1Show_KwhDay_Check.UseVisualStyleBackColor = True
        '
        'Cl1Show_A_out_Check
        '
        Me.Cl1Show_A_out_Check.AutoSize = True
        Me.Cl1Show_A_out_Check.BackgroundImage = CType(resources.GetObject("Cl1Show_A_out_Check.BackgroundImage"), System.Drawing.Image)
        Me.Cl1Show_A_out_Check.Checked = My.MySettings.Default.Cl1Show_A_out_Check
        Me.Cl1Show_A_out_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Cl1Show_A_out_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Cl1Show_A_out_Check.Location = New System.Drawing.Point(204, 68)
        Me.Cl1Show_A_out_Check.Name = "Cl1Show_A_out_Check"
        Me.Cl1Show_A_out_Check.Size = New System.Drawing.Size(87, 17)
        Me.Cl1Show_A_out_Check.TabIndex = 13
        Me.Cl1Show_A_out_Check.Text = "Show_A_out"
        Me.Cl1Show_A_out_Check.UseVisualStyleBackColor = True
        '
        'CL1Show_Watts_Check
        '
        Me.CL1Show_Watts_Check.AutoSize = True
        Me.CL1Show_Watts_Check.BackgroundImage = CType(resources.GetObject("CL1Show_Watts_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL1Show_Watts_Check.Checked = My.MySettings.Default.CL1Show_Watts_Check
        Me.CL1Show_Watts_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL1Show_Watts_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL1Show_Watts_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL1Show_Watts_Check.Location = New System.Drawing.Point(107, 68)
        Me.CL1Show_Watts_Check.Name = "CL1Show_Watts_Check"
        Me.CL1Show_Watts_Check.Size = New System.Drawing.Size(87, 17)
        Me.CL1Show_Watts_Check.TabIndex = 12
        Me.CL1Show_Watts_Check.Text = "Show_Watts"
        Me.CL1Show_Watts_Check.UseVisualStyleBackColor = True
        '
        'CL1Show_V_In_Check
        '
        Me.CL1Show_V_In_Check.AutoSize = True
        Me.CL1Show_V_In_Check.BackgroundImage = CType(resources.GetObject("CL1Show_V_In_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL1Show_V_In_Check.Checked = My.MySettings.Default.CL1Show_V_In_Check
        Me.CL1Show_V_In_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL1Show_V_In_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL1Show_V_In_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL1Show_V_In_Check.Location = New System.Drawing.Point(17, 68)
        Me.CL1Show_V_In_Check.Name = "CL1Show_V_In_Check"
        Me.CL1Show_V_In_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL1Show_V_In_Check.TabIndex = 11
        Me.CL1Show_V_In_Check.Text = "Show_V_In"
        Me.CL1Show_V_In_Check.UseVisualStyleBackColor = True
        '
        'AddSecondClassic_CheckBox
        '
        Me.AddSecondClassic_CheckBox.AutoSize = True
        Me.AddSecondClassic_CheckBox.BackgroundImage = CType(resources.GetObject("AddSecondClassic_CheckBox.BackgroundImage"), System.Drawing.Image)
        Me.AddSecondClassic_CheckBox.Checked = My.MySettings.Default.AddSecondClassic_CheckBox
        Me.AddSecondClassic_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AddSecondClassic_CheckBox", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AddSecondClassic_CheckBox.Location = New System.Drawing.Point(17, 91)
        Me.AddSecondClassic_CheckBox.Name = "AddSecondClassic_CheckBox"
        Me.AddSecondClassic_CheckBox.Size = New System.Drawing.Size(121, 17)
        Me.AddSecondClassic_CheckBox.TabIndex = 10
        Me.AddSecondClassic_CheckBox.Text = "Add Second Classic"
        Me.AddSecondClassic_CheckBox.UseVisualStyleBackColor = True
        '
        'TestIp1_Button
        '
        Me.TestIp1_Button.Location = New System.Drawing.Point(464, 13)
        Me.TestIp1_Button.Name = "TestIp1_Button"
        Me.TestIp1_Button.Size = New System.Drawing.Size(128, 26)
        Me.TestIp1_Button.TabIndex = 9
        Me.TestIp1_Button.Text = "Test Classic 1 Tcp / Ip"
        Me.TestIp1_Button.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.TableLayoutPanel2.ColumnCount = 7
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Classic1IP_TextBox, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Clasic1Name_TextBox, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Classic1Port_TextBox, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.IPAdd1_Label, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Name_Label, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Port1_Label, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Clasic1DeviIdLabText, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.UnitsTCP_IPLabel4, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.C1ConTimeOutComboBox, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 3, 1)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(11, 20)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.69276!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 62.30724!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(414, 42)
        Me.TableLayoutPanel2.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(340, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Device ID"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Classic1IP_TextBox
        '
        Me.Classic1IP_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic1IP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic1IP_TextBox.Location = New System.Drawing.Point(3, 18)
        Me.Classic1IP_TextBox.Name = "Classic1IP_TextBox"
        Me.Classic1IP_TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Classic1IP_TextBox.TabIndex = 1
        Me.Classic1IP_TextBox.Text = My.MySettings.Default.Classic1IP
        Me.Classic1IP_TextBox.WordWrap = False
        '
        'Clasic1Name_TextBox
        '
        Me.Clasic1Name_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic1Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Clasic1Name_TextBox.Location = New System.Drawing.Point(126, 18)
        Me.Clasic1Name_TextBox.Name = "Clasic1Name_TextBox"
        Me.Clasic1Name_TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Clasic1Name_TextBox.TabIndex = 5
        Me.Clasic1Name_TextBox.Text = My.MySettings.Default.Classic1Name
        Me.Clasic1Name_TextBox.WordWrap = False
        '
        'Classic1Port_TextBox
        '
        Me.Classic1Port_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic1Port", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic1Port_TextBox.Location = New System.Drawing.Point(82, 18)
        Me.Classic1Port_TextBox.Name = "Classic1Port_TextBox"
        Me.Classic1Port_TextBox.Size = New System.Drawing.Size(38, 20)
        Me.Classic1Port_TextBox.TabIndex = 3
        Me.Classic1Port_TextBox.Text = My.MySettings.Default.Classic1Port
        Me.Classic1Port_TextBox.WordWrap = False
        '
        'IPAdd1_Label
        '
        Me.IPAdd1_Label.AutoSize = True
        Me.IPAdd1_Label.BackColor = System.Drawing.Color.Silver
        Me.IPAdd1_Label.Location = New System.Drawing.Point(3, 0)
        Me.IPAdd1_Label.Name = "IPAdd1_Label"
        Me.IPAdd1_Label.Size = New System.Drawing.Size(20, 13)
        Me.IPAdd1_Label.TabIndex = 0
        Me.IPAdd1_Label.Text = "IP "
        Me.IPAdd1_Label.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Name_Label
        '
        Me.Name_Label.AutoSize = True
        Me.Name_Label.BackColor = System.Drawing.Color.Silver
        Me.Name_Label.Location = New System.Drawing.Point(126, 0)
        Me.Name_Label.Name = "Name_Label"
        Me.Name_Label.Size = New System.Drawing.Size(35, 13)
        Me.Name_Label.TabIndex = 4
        Me.Name_Label.Text = "Name"
        Me.Name_Label.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Port1_Label
        '
        Me.Port1_Label.AutoSize = True
        Me.Port1_Label.BackColor = System.Drawing.Color.Silver
        Me.Port1_Label.Location = New System.Drawing.Point(82, 0)
        Me.Port1_Label.Name = "Port1_Label"
        Me.Port1_Label.Size = New System.Drawing.Size(36, 13)
        Me.Port1_Label.TabIndex = 2
        Me.Port1_Label.Text = "Port #"
        Me.Port1_Label.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Clasic1DeviIdLabText
        '
        Me.Clasic1DeviIdLabText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Clasic1DeviIdLabText.BackColor = System.Drawing.Color.Silver
        Me.Clasic1DeviIdLabText.Cursor = System.Windows.Forms.Cursors.No
        Me.Clasic1DeviIdLabText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Clasic1DeviIdLabText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clasic1DeviIdLabText.Location = New System.Drawing.Point(340, 22)
        Me.Clasic1DeviIdLabText.Name = "Clasic1DeviIdLabText"
        Me.Clasic1DeviIdLabText.Size = New System.Drawing.Size(64, 13)
        Me.Clasic1DeviIdLabText.TabIndex = 12
        Me.Clasic1DeviIdLabText.Text = "Dev ID"
        Me.Clasic1DeviIdLabText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UnitsTCP_IPLabel4
        '
        Me.UnitsTCP_IPLabel4.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel2.SetColumnSpan(Me.UnitsTCP_IPLabel4, 2)
        Me.UnitsTCP_IPLabel4.Location = New System.Drawing.Point(205, 0)
        Me.UnitsTCP_IPLabel4.Name = "UnitsTCP_IPLabel4"
        Me.UnitsTCP_IPLabel4.Size = New System.Drawing.Size(129, 13)
        Me.UnitsTCP_IPLabel4.TabIndex = 10
        Me.UnitsTCP_IPLabel4.Text = "Conection Time Out"
        Me.UnitsTCP_IPLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1ConTimeOutComboBox
        '
        Me.C1ConTimeOutComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.C1ConTimeOutComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "C1ConTimeOut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C1ConTimeOutComboBox.FormatString = "N0"
        Me.C1ConTimeOutComboBox.FormattingEnabled = True
        Me.C1ConTimeOutComboBox.Items.AddRange(New Object() {"8", "10", "12", "14", "16", "18", "20", "30", "60"})
        Me.C1ConTimeOutComboBox.Location = New System.Drawing.Point(283, 18)
        Me.C1ConTimeOutComboBox.Name = "C1ConTimeOutComboBox"
        Me.C1ConTimeOutComboBox.Size = New System.Drawing.Size(42, 21)
        Me.C1ConTimeOutComboBox.TabIndex = 13
        Me.C1ConTimeOutComboBox.Text = My.MySettings.Default.C1ConTimeOut
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(205, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 27)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Time Out Sec"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C1DevIPLabelTXT
        '
        Me.C1DevIPLabelTXT.BackColor = System.Drawing.Color.Silver
        Me.C1DevIPLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C1DevIPLabelTXT.Location = New System.Drawing.Point(468, 45)
        Me.C1DevIPLabelTXT.Name = "C1DevIPLabelTXT"
        Me.C1DevIPLabelTXT.Size = New System.Drawing.Size(122, 13)
        Me.C1DevIPLabelTXT.TabIndex = 21
        Me.C1DevIPLabelTXT.Text = "Device IP"
        Me.C1DevIPLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(222, 303)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "In Min"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SerLabel1
        '
        Me.SerLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SerLabel1.BackColor = System.Drawing.Color.Silver
        Me.SerLabel1.Location = New System.Drawing.Point(222, 283)
        Me.SerLabel1.Name = "SerLabel1"
        Me.SerLabel1.Size = New System.Drawing.Size(95, 13)
        Me.SerLabel1.TabIndex = 6
        Me.SerLabel1.Text = "UpDate Time"
        Me.SerLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestPanel_Button1
        '
        Me.TestPanel_Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TestPanel_Button1.Location = New System.Drawing.Point(19, 292)
        Me.TestPanel_Button1.Name = "TestPanel_Button1"
        Me.TestPanel_Button1.Size = New System.Drawing.Size(124, 23)
        Me.TestPanel_Button1.TabIndex = 2
        Me.TestPanel_Button1.Text = " Test Read ModBus"
        Me.TestPanel_Button1.UseVisualStyleBackColor = True
        '
        'Classic2_GroupBox
        '
        Me.Classic2_GroupBox.BackgroundImage = CType(resources.GetObject("Classic2_GroupBox.BackgroundImage"), System.Drawing.Image)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2Show_V_Bat_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2AUX_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2AmpHours_Day_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2Charge_Status_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2Float_Time_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2_TempBat_Checked)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2Show_KwhDay_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.Cl2Show_A_out_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.C2DevIPLabelTXT)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2Show_Watts_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.CL2Show_V_In_Check)
        Me.Classic2_GroupBox.Controls.Add(Me.AddThirdClassic_CheckBox)
        Me.Classic2_GroupBox.Controls.Add(Me.TestIp2_Button)
        Me.Classic2_GroupBox.Controls.Add(Me.TableLayoutPanel3)
        Me.Classic2_GroupBox.ForeColor = System.Drawing.Color.Navy
        Me.Classic2_GroupBox.Location = New System.Drawing.Point(12, 145)
        Me.Classic2_GroupBox.Name = "Classic2_GroupBox"
        Me.Classic2_GroupBox.Size = New System.Drawing.Size(641, 126)
        Me.Classic2_GroupBox.TabIndex = 3
        Me.Classic2_GroupBox.TabStop = False
        Me.Classic2_GroupBox.Text = "Classic 2 Settings"
        '
        'CL2Show_V_Bat_Check
        '
        Me.CL2Show_V_Bat_Check.AutoSize = True
        Me.CL2Show_V_Bat_Check.BackgroundImage = CType(resources.GetObject("CL2Show_V_Bat_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2Show_V_Bat_Check.Checked = My.MySettings.Default.CL2Show_V_Bat_Check
        Me.CL2Show_V_Bat_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL2Show_V_Bat_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL2Show_V_Bat_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2Show_V_Bat_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL2Show_V_Bat_Check.Location = New System.Drawing.Point(17, 70)
        Me.CL2Show_V_Bat_Check.Name = "CL2Show_V_Bat_Check"
        Me.CL2Show_V_Bat_Check.Size = New System.Drawing.Size(52, 17)
        Me.CL2Show_V_Bat_Check.TabIndex = 20
        Me.CL2Show_V_Bat_Check.Text = "Bat V"
        Me.CL2Show_V_Bat_Check.UseVisualStyleBackColor = True
        '
        'CL2AUX_Check
        '
        Me.CL2AUX_Check.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL2AUX_Check.AutoSize = True
        Me.CL2AUX_Check.BackgroundImage = CType(resources.GetObject("CL2AUX_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2AUX_Check.Checked = My.MySettings.Default.CL2AUX_Check
        Me.CL2AUX_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL2AUX_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL2AUX_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2AUX_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL2AUX_Check.Location = New System.Drawing.Point(254, 93)
        Me.CL2AUX_Check.Name = "CL2AUX_Check"
        Me.CL2AUX_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL2AUX_Check.TabIndex = 19
        Me.CL2AUX_Check.Text = "Show_AUX"
        Me.CL2AUX_Check.UseVisualStyleBackColor = True
        '
        'CL2AmpHours_Day_Check
        '
        Me.CL2AmpHours_Day_Check.AutoSize = True
        Me.CL2AmpHours_Day_Check.BackgroundImage = CType(resources.GetObject("CL2AmpHours_Day_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2AmpHours_Day_Check.Checked = My.MySettings.Default.CL2AmpHours_Day_Check
        Me.CL2AmpHours_Day_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL2AmpHours_Day_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2AmpHours_Day_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL2AmpHours_Day_Check.Location = New System.Drawing.Point(146, 93)
        Me.CL2AmpHours_Day_Check.Name = "CL2AmpHours_Day_Check"
        Me.CL2AmpHours_Day_Check.Size = New System.Drawing.Size(100, 17)
        Me.CL2AmpHours_Day_Check.TabIndex = 18
        Me.CL2AmpHours_Day_Check.Text = "AmpHours_Day"
        Me.CL2AmpHours_Day_Check.UseVisualStyleBackColor = True
        '
        'CL2Charge_Status_Check
        '
        Me.CL2Charge_Status_Check.AutoSize = True
        Me.CL2Charge_Status_Check.BackgroundImage = CType(resources.GetObject("CL2Charge_Status_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2Charge_Status_Check.Checked = My.MySettings.Default.CL2Charge_Status_Check
        Me.CL2Charge_Status_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL2Charge_Status_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL2Charge_Status_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2Charge_Status_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL2Charge_Status_Check.Location = New System.Drawing.Point(481, 68)
        Me.CL2Charge_Status_Check.Name = "CL2Charge_Status_Check"
        Me.CL2Charge_Status_Check.Size = New System.Drawing.Size(129, 17)
        Me.CL2Charge_Status_Check.TabIndex = 17
        Me.CL2Charge_Status_Check.Tag = " "
        Me.CL2Charge_Status_Check.Text = "Show_Charge_Status"
        Me.CL2Charge_Status_Check.UseVisualStyleBackColor = True
        '
        'CL2Float_Time_Check
        '
        Me.CL2Float_Time_Check.AutoSize = True
        Me.CL2Float_Time_Check.BackgroundImage = CType(resources.GetObject("CL2Float_Time_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2Float_Time_Check.Checked = My.MySettings.Default.CL2Float_Time_Check
        Me.CL2Float_Time_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL2Float_Time_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL2Float_Time_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2Float_Time_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL2Float_Time_Check.Location = New System.Drawing.Point(344, 93)
        Me.CL2Float_Time_Check.Name = "CL2Float_Time_Check"
        Me.CL2Float_Time_Check.Size = New System.Drawing.Size(111, 17)
        Me.CL2Float_Time_Check.TabIndex = 16
        Me.CL2Float_Time_Check.Text = "Show_Float_Time"
        Me.CL2Float_Time_Check.UseVisualStyleBackColor = True
        '
        'CL2_TempBat_Checked
        '
        Me.CL2_TempBat_Checked.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.CL2_TempBat_Checked.AutoSize = True
        Me.CL2_TempBat_Checked.BackgroundImage = CType(resources.GetObject("CL2_TempBat_Checked.BackgroundImage"), System.Drawing.Image)
        Me.CL2_TempBat_Checked.Checked = My.MySettings.Default.CL2_TempBat_Checked
        Me.CL2_TempBat_Checked.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL2_TempBat_Checked.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL2_TempBat_Checked", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2_TempBat_Checked.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL2_TempBat_Checked.Location = New System.Drawing.Point(468, 93)
        Me.CL2_TempBat_Checked.Name = "CL2_TempBat_Checked"
        Me.CL2_TempBat_Checked.Size = New System.Drawing.Size(105, 17)
        Me.CL2_TempBat_Checked.TabIndex = 15
        Me.CL2_TempBat_Checked.Text = "Show_Temp Bat"
        Me.CL2_TempBat_Checked.UseVisualStyleBackColor = True
        '
        'CL2Show_KwhDay_Check
        '
        Me.CL2Show_KwhDay_Check.AutoSize = True
        Me.CL2Show_KwhDay_Check.BackgroundImage = CType(resources.GetObject("CL2Show_KwhDay_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2Show_KwhDay_Check.Checked = My.MySettings.Default.CL2Show_KwhDay_Check
        Me.CL2Show_KwhDay_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL2Show_KwhDay_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL2Show_KwhDay_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2Show_KwhDay_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL2Show_KwhDay_Check.Location = New System.Drawing.Point(365, 68)
        Me.CL2Show_KwhDay_Check.Name = "CL2Show_KwhDay_Check"
        Me.CL2Show_KwhDay_Check.Size = New System.Drawing.Size(99, 17)
        Me.CL2Show_KwhDay_Check.TabIndex = 14
        Me.CL2Show_KwhDay_Check.Text = "Show_KwhDay"
        Me.CL2Show_KwhDay_Check.UseVisualStyleBackColor = True
        '
        'Cl2Show_A_out_Check
        '
        Me.Cl2Show_A_out_Check.AutoSize = True
        Me.Cl2Show_A_out_Check.BackgroundImage = CType(resources.GetObject("Cl2Show_A_out_Check.BackgroundImage"), System.Drawing.Image)
        Me.Cl2Show_A_out_Check.Checked = My.MySettings.Default.Cl2Show_A_out_Check
        Me.Cl2Show_A_out_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Cl2Show_A_out_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Cl2Show_A_out_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.Cl2Show_A_out_Check.Location = New System.Drawing.Point(265, 70)
        Me.Cl2Show_A_out_Check.Name = "Cl2Show_A_out_Check"
        Me.Cl2Show_A_out_Check.Size = New System.Drawing.Size(87, 17)
        Me.Cl2Show_A_out_Check.TabIndex = 13
        Me.Cl2Show_A_out_Check.Text = "Show_A_out"
        Me.Cl2Show_A_out_Check.UseVisualStyleBackColor = True
        '
        'C2DevIPLabelTXT
        '
        Me.C2DevIPLabelTXT.BackColor = System.Drawing.Color.Silver
        Me.C2DevIPLabelTXT.ForeColor = System.Drawing.Color.DarkBlue
        Me.C2DevIPLabelTXT.Location = New System.Drawing.Point(467, 41)
        Me.C2DevIPLabelTXT.Name = "C2DevIPLabelTXT"
        Me.C2DevIPLabelTXT.Size = New System.Drawing.Size(125, 13)
        Me.C2DevIPLabelTXT.TabIndex = 6
        Me.C2DevIPLabelTXT.Text = "Device IP"
        Me.C2DevIPLabelTXT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CL2Show_Watts_Check
        '
        Me.CL2Show_Watts_Check.AutoSize = True
        Me.CL2Show_Watts_Check.BackgroundImage = CType(resources.GetObject("CL2Show_Watts_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2Show_Watts_Check.Checked = My.MySettings.Default.CL2Show_Watts_Check
        Me.CL2Show_Watts_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL2Show_Watts_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL2Show_Watts_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2Show_Watts_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL2Show_Watts_Check.Location = New System.Drawing.Point(168, 70)
        Me.CL2Show_Watts_Check.Name = "CL2Show_Watts_Check"
        Me.CL2Show_Watts_Check.Size = New System.Drawing.Size(87, 17)
        Me.CL2Show_Watts_Check.TabIndex = 12
        Me.CL2Show_Watts_Check.Text = "Show_Watts"
        Me.CL2Show_Watts_Check.UseVisualStyleBackColor = True
        '
        'CL2Show_V_In_Check
        '
        Me.CL2Show_V_In_Check.AutoSize = True
        Me.CL2Show_V_In_Check.BackgroundImage = CType(resources.GetObject("CL2Show_V_In_Check.BackgroundImage"), System.Drawing.Image)
        Me.CL2Show_V_In_Check.Checked = My.MySettings.Default.CL2Show_V_In_Check
        Me.CL2Show_V_In_Check.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CL2Show_V_In_Check.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "CL2Show_V_In_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CL2Show_V_In_Check.ForeColor = System.Drawing.Color.DarkBlue
        Me.CL2Show_V_In_Check.Location = New System.Drawing.Point(76, 70)
        Me.CL2Show_V_In_Check.Name = "CL2Show_V_In_Check"
        Me.CL2Show_V_In_Check.Size = New System.Drawing.Size(81, 17)
        Me.CL2Show_V_In_Check.TabIndex = 11
        Me.CL2Show_V_In_Check.Text = "Show_V_In"
        Me.CL2Show_V_In_Check.UseVisualStyleBackColor = True
        '
        'AddThirdClassic_CheckBox
        '
        Me.AddThirdClassic_CheckBox.AutoSize = True
        Me.AddThirdClassic_CheckBox.BackgroundImage = CType(resources.GetObject("AddThirdClassic_CheckBox.BackgroundImage"), System.Drawing.Image)
        Me.AddThirdClassic_CheckBox.Checked = My.MySettings.Default.AddThirdClassic_Check
        Me.AddThirdClassic_CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AddThirdClassic_Check", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.AddThirdClassic_CheckBox.Enabled = False
        Me.AddThirdClassic_CheckBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.AddThirdClassic_CheckBox.Location = New System.Drawing.Point(17, 93)
        Me.AddThirdClassic_CheckBox.Name = "AddThirdClassic_CheckBox"
        Me.AddThirdClassic_CheckBox.Size = New System.Drawing.Size(108, 17)
        Me.AddThirdClassic_CheckBox.TabIndex = 10
        Me.AddThirdClassic_CheckBox.Text = "Add Third Classic"
        Me.AddThirdClassic_CheckBox.UseVisualStyleBackColor = True
        '
        'TestIp2_Button
        '
        Me.TestIp2_Button.Location = New System.Drawing.Point(464, 15)
        Me.TestIp2_Button.Name = "TestIp2_Button"
        Me.TestIp2_Button.Size = New System.Drawing.Size(128, 23)
        Me.TestIp2_Button.TabIndex = 9
        Me.TestIp2_Button.Text = "Test Classic 2 Tcp / Ip"
        Me.TestIp2_Button.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.TableLayoutPanel3.ColumnCount = 6
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel3.Controls.Add(Me.Label3, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Classic2IP_TextBox, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Clasic2Name_TextBox, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Classic2Port_TextBox, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.IPAdd2_Label, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Port2_Label, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label1, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label10, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Clasic2DeviIdLabText, 5, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.C2ConTimeOutComboBox, 4, 1)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(11, 20)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.69276!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 62.30724!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(414, 42)
        Me.TableLayoutPanel3.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Silver
        Me.Label3.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label3.Location = New System.Drawing.Point(340, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Device ID"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Classic2IP_TextBox
        '
        Me.Classic2IP_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic2IP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic2IP_TextBox.Location = New System.Drawing.Point(3, 18)
        Me.Classic2IP_TextBox.Name = "Classic2IP_TextBox"
        Me.Classic2IP_TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Classic2IP_TextBox.TabIndex = 1
        Me.Classic2IP_TextBox.Text = My.MySettings.Default.Classic2IP
        Me.Classic2IP_TextBox.WordWrap = False
        '
        'Clasic2Name_TextBox
        '
        Me.Clasic2Name_TextBox.AcceptsTab = True
        Me.Clasic2Name_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic2Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Clasic2Name_TextBox.Location = New System.Drawing.Point(126, 18)
        Me.Clasic2Name_TextBox.Name = "Clasic2Name_TextBox"
        Me.Clasic2Name_TextBox.Size = New System.Drawing.Size(73, 20)
        Me.Clasic2Name_TextBox.TabIndex = 5
        Me.Clasic2Name_TextBox.Text = My.MySettings.Default.Classic2Name
        Me.Clasic2Name_TextBox.WordWrap = False
        '
        'Classic2Port_TextBox
        '
        Me.Classic2Port_TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Classic2Port", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Classic2Port_TextBox.Location = New System.Drawing.Point(82, 18)
        Me.Classic2Port_TextBox.Name = "Classic2Port_TextBox"
        Me.Classic2Port_TextBox.Size = New System.Drawing.Size(38, 20)
        Me.Classic2Port_TextBox.TabIndex = 3
        Me.Classic2Port_TextBox.Text = My.MySettings.Default.Classic2Port
        Me.Classic2Port_TextBox.WordWrap = False
        '
        'IPAdd2_Label
        '
        Me.IPAdd2_Label.AutoSize = True
        Me.IPAdd2_Label.BackColor = System.Drawing.Color.Silver
        Me.IPAdd2_Label.ForeColor = System.Drawing.Color.DarkBlue
        Me.IPAdd2_Label.Location = New System.Drawing.Point(3, 0)
        Me.IPAdd2_Label.Name = "IPAdd2_Label"
        Me.IPAdd2_Label.Size = New System.Drawing.Size(20, 13)
        Me.IPAdd2_Label.TabIndex = 0
        Me.IPAdd2_Label.Text = "IP "
        Me.IPAdd2_Label.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Port2_Label
        '
        Me.Port2_Label.AutoSize = True
        Me.Port2_Label.BackColor = System.Drawing.Color.Silver
        Me.Port2_Label.ForeColor = System.Drawing.Color.DarkBlue
        Me.Port2_Label.Location = New System.Drawing.Point(126, 0)
        Me.Port2_Label.Name = "Port2_Label"
        Me.Port2_Label.Size = New System.Drawing.Size(35, 13)
        Me.Port2_Label.TabIndex = 4
        Me.Port2_Label.Text = "Name"
        Me.Port2_Label.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Silver
        Me.Label7.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label7.Location = New System.Drawing.Point(82, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Port #"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label1, 2)
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(205, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(129, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Conection Time Out"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(205, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 27)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Time Out Sec"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Clasic2DeviIdLabText
        '
        Me.Clasic2DeviIdLabText.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Clasic2DeviIdLabText.BackColor = System.Drawing.Color.Silver
        Me.Clasic2DeviIdLabText.Cursor = System.Windows.Forms.Cursors.No
        Me.Clasic2DeviIdLabText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Clasic2DeviIdLabText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clasic2DeviIdLabText.ForeColor = System.Drawing.Color.DarkBlue
        Me.Clasic2DeviIdLabText.Location = New System.Drawing.Point(340, 22)
        Me.Clasic2DeviIdLabText.Name = "Clasic2DeviIdLabText"
        Me.Clasic2DeviIdLabText.Size = New System.Drawing.Size(64, 13)
        Me.Clasic2DeviIdLabText.TabIndex = 12
        Me.Clasic2DeviIdLabText.Text = "Dev ID"
        Me.Clasic2DeviIdLabText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C2ConTimeOutComboBox
        '
        Me.C2ConTimeOutComboBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.C2ConTimeOutComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "C2ConTimeOut", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C2ConTimeOutComboBox.FormattingEnabled = True
        Me.C2ConTimeOutComboBox.Items.AddRange(New Object() {"8", "10", "12", "14", "16", "18", "20", "30", "60"})
        Me.C2ConTimeOutComboBox.Location = New System.Drawing.Point(283, 18)
        Me.C2ConTimeOutComboBox.Name = "C2ConTimeOutComboBox"
        Me.C2ConTimeOutComboBox.Size = New System.Drawing.Size(43, 21)
        Me.C2ConTimeOutComboBox.TabIndex = 14
        Me.C2ConTimeOutComboBox.Text = My.MySettings.Default.C2ConTimeOut
        '
        'C1_UpDate_TimeComboBox
        '
        Me.C1_UpDate_TimeComboBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1_UpDate_TimeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "C1UpDateTime", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.C1_UpDate_TimeComboBox.FormatString = "N1"
        Me.C1_UpDate_TimeComboBox.FormattingEnabled = True
        Me.C1_UpDate_TimeComboBox.Items.AddRange(New Object() {"0.5", "1.5", "2", "3", "4", "5", "10", "20", "30"})
        Me.C1_UpDate_TimeComboBox.Location = New System.Drawing.Point(264, 300)
        Me.C1_UpDate_TimeComboBox.Name = "C1_UpDate_TimeComboBox"
        Me.C1_UpDate_TimeComboBox.Size = New System.Drawing.Size(53, 21)
        Me.C1_UpDate_TimeComboBox.TabIndex = 21
        Me.C1_UpDate_TimeComboBox.Text = My.MySettings.Default.C1UpDateTime
        '
        'ClassicSettings
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = My.Resources.Resources.backgroundsmall
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(668, 333)
        Me.Controls.Add(Me.C1_UpDate_TimeComboBox)
        Me.Controls.Add(Me.Classic2_GroupBox)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TestPanel_Button1)
        Me.Controls.Add(Me.Classic1_GroupBox)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.SerLabel1)
        Me.ForeColor = System.Drawing.Color.DarkBlue
        Me.MaximizeBox = False
        Me.Name = "ClassicSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Classic Settings"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Classic1_GroupBox.ResumeLayout(False)
        Me.Classic1_GroupBox.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Classic2_GroupBox.ResumeLayout(False)
        Me.Classic2_GroupBox.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Classic1_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents IPAdd1_Label As System.Windows.Forms.Label
    Friend WithEvents Clasic1Name_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Name_Label As System.Windows.Forms.Label
    Friend WithEvents Classic1Port_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Port1_Label As System.Windows.Forms.Label
    Friend WithEvents Classic1IP_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SerLabel1 As System.Windows.Forms.Label
    Friend WithEvents TestPanel_Button1 As System.Windows.Forms.Button
    Friend WithEvents UnitsTCP_IPLabel4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TestIp1_Button As System.Windows.Forms.Button
    Friend WithEvents AddSecondClassic_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Clasic1DeviIdLabText As System.Windows.Forms.Label
    Friend WithEvents CL1Show_KwhDay_Check As System.Windows.Forms.CheckBox
    Friend WithEvents Cl1Show_A_out_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL1Show_Watts_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL1Show_V_In_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL1AmpHours_Day_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL1Charge_Status_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL1Float_Time_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL18_Unused_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL1AUX_Check As System.Windows.Forms.CheckBox
    Friend WithEvents Classic2_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents CL2AUX_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL2AmpHours_Day_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL2Charge_Status_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL2Float_Time_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL2_TempBat_Checked As System.Windows.Forms.CheckBox
    Friend WithEvents CL2Show_KwhDay_Check As System.Windows.Forms.CheckBox
    Friend WithEvents Cl2Show_A_out_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL2Show_Watts_Check As System.Windows.Forms.CheckBox
    Friend WithEvents CL2Show_V_In_Check As System.Windows.Forms.CheckBox
    Friend WithEvents AddThirdClassic_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TestIp2_Button As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Classic2IP_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Clasic2Name_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Classic2Port_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents IPAdd2_Label As System.Windows.Forms.Label
    Friend WithEvents C2DevIPLabelTXT As System.Windows.Forms.Label
    Friend WithEvents Port2_Label As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Clasic2DeviIdLabText As System.Windows.Forms.Label
    Friend WithEvents CL2Show_V_Bat_Check As System.Windows.Forms.CheckBox
    Friend WithEvents C1ConTimeOutComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents C2ConTimeOutComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents C1_UpDate_TimeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents C1DevIPLabelTXT As System.Windows.Forms.Label

End Class
