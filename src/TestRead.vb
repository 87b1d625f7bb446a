''' <summary>
''' Reads any block of registers by hand through the shared ReadValue1: Load shows its current
''' address and port, and Read writes the edited ones back, reads Count registers from Register, and
''' lists each value with any error text.
''' </summary>
Public Class TestRead
    Private Sub TestRead_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        IP_TextBox.Text = ReadValue1.ipAddress
        Port_TextBox.Text = ReadValue1.tcpPort
    End Sub

    Private Sub Read_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read_Button.Click
        ReadValue1.ipAddress = IP_TextBox.Text
        ReadValue1.tcpPort = Port_TextBox.Text
        ReadValue1.ReadRegisterValues(Register_TextBox.Text, Count_TextBox.Text)
        Values_ListBox.Items.Clear()
        For i As Integer = 0 To ReadValue1.ReturnedRegisters.Length - 1
            Values_ListBox.Items.Add((CInt(Register_TextBox.Text) + i) & " = " & ReadValue1.ReturnedRegisters(i))
        Next
        ExceptionMessage_Label.Text = ReadValue1.ExceptionMessage
    End Sub
End Class
