<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestRead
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
        Me.IP_Label = New System.Windows.Forms.Label
        Me.Port_Label = New System.Windows.Forms.Label
        Me.Register_Label = New System.Windows.Forms.Label
        Me.Count_Label = New System.Windows.Forms.Label
        Me.IP_TextBox = New System.Windows.Forms.TextBox
        Me.Port_TextBox = New System.Windows.Forms.TextBox
        Me.Register_TextBox = New System.Windows.Forms.TextBox
        Me.Count_TextBox = New System.Windows.Forms.TextBox
        Me.Read_Button = New System.Windows.Forms.Button
        Me.Values_ListBox = New System.Windows.Forms.ListBox
        Me.ExceptionMessage_Label = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'IP_Label
        '
        Me.IP_Label.Location = New System.Drawing.Point(12, 9)
        Me.IP_Label.Name = "IP_Label"
        Me.IP_Label.Size = New System.Drawing.Size(100, 13)
        Me.IP_Label.Text = "IP"
        '
        'Port_Label
        '
        Me.Port_Label.Location = New System.Drawing.Point(118, 9)
        Me.Port_Label.Name = "Port_Label"
        Me.Port_Label.Size = New System.Drawing.Size(50, 13)
        Me.Port_Label.Text = "Port"
        '
        'Register_Label
        '
        Me.Register_Label.Location = New System.Drawing.Point(174, 9)
        Me.Register_Label.Name = "Register_Label"
        Me.Register_Label.Size = New System.Drawing.Size(80, 13)
        Me.Register_Label.Text = "Start Register"
        '
        'Count_Label
        '
        Me.Count_Label.Location = New System.Drawing.Point(260, 9)
        Me.Count_Label.Name = "Count_Label"
        Me.Count_Label.Size = New System.Drawing.Size(50, 13)
        Me.Count_Label.Text = "Count"
        '
        'IP_TextBox
        '
        Me.IP_TextBox.Location = New System.Drawing.Point(12, 25)
        Me.IP_TextBox.Name = "IP_TextBox"
        Me.IP_TextBox.Size = New System.Drawing.Size(100, 20)
        '
        'Port_TextBox
        '
        Me.Port_TextBox.Location = New System.Drawing.Point(118, 25)
        Me.Port_TextBox.Name = "Port_TextBox"
        Me.Port_TextBox.Size = New System.Drawing.Size(50, 20)
        '
        'Register_TextBox
        '
        Me.Register_TextBox.Location = New System.Drawing.Point(174, 25)
        Me.Register_TextBox.Name = "Register_TextBox"
        Me.Register_TextBox.Size = New System.Drawing.Size(80, 20)
        Me.Register_TextBox.Text = "4114"
        '
        'Count_TextBox
        '
        Me.Count_TextBox.Location = New System.Drawing.Point(260, 25)
        Me.Count_TextBox.Name = "Count_TextBox"
        Me.Count_TextBox.Size = New System.Drawing.Size(50, 20)
        Me.Count_TextBox.Text = "24"
        '
        'Read_Button
        '
        Me.Read_Button.Location = New System.Drawing.Point(316, 23)
        Me.Read_Button.Name = "Read_Button"
        Me.Read_Button.Size = New System.Drawing.Size(60, 23)
        Me.Read_Button.Text = "Read"
        Me.Read_Button.UseVisualStyleBackColor = True
        '
        'Values_ListBox
        '
        Me.Values_ListBox.FormattingEnabled = True
        Me.Values_ListBox.Location = New System.Drawing.Point(12, 51)
        Me.Values_ListBox.Name = "Values_ListBox"
        Me.Values_ListBox.Size = New System.Drawing.Size(364, 186)
        '
        'ExceptionMessage_Label
        '
        Me.ExceptionMessage_Label.Location = New System.Drawing.Point(12, 240)
        Me.ExceptionMessage_Label.Name = "ExceptionMessage_Label"
        Me.ExceptionMessage_Label.Size = New System.Drawing.Size(364, 40)
        '
        'TestRead
        '
        Me.AcceptButton = Me.Read_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(388, 289)
        Me.Controls.Add(Me.ExceptionMessage_Label)
        Me.Controls.Add(Me.Values_ListBox)
        Me.Controls.Add(Me.Read_Button)
        Me.Controls.Add(Me.Count_TextBox)
        Me.Controls.Add(Me.Register_TextBox)
        Me.Controls.Add(Me.Port_TextBox)
        Me.Controls.Add(Me.IP_TextBox)
        Me.Controls.Add(Me.Count_Label)
        Me.Controls.Add(Me.Register_Label)
        Me.Controls.Add(Me.Port_Label)
        Me.Controls.Add(Me.IP_Label)
        Me.Name = "TestRead"
        Me.Text = "Test Read ModBus"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents IP_Label As System.Windows.Forms.Label
    Friend WithEvents Port_Label As System.Windows.Forms.Label
    Friend WithEvents Register_Label As System.Windows.Forms.Label
    Friend WithEvents Count_Label As System.Windows.Forms.Label
    Friend WithEvents IP_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Port_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Register_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Count_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Read_Button As System.Windows.Forms.Button
    Friend WithEvents Values_ListBox As System.Windows.Forms.ListBox
    Friend WithEvents ExceptionMessage_Label As System.Windows.Forms.Label
End Class
