' Connects over Modbus TCP to a server on the local machine, reads eight discrete inputs from unit
' 1, prints them, and then waits for Enter; any read error, including the one-second timeout, is
' printed instead of the results.
Imports Modbus
Imports Modbus.Device
Imports System.Net.Sockets
Module input_status
    Dim tcpClient As TcpClient
    Dim master As ModbusIpMaster

    Public Sub main()
        Dim deviceIp As String = "127.0.0.1"
        Dim port As Integer = 504 'server port

        Dim slaveId As Byte = 1
        Dim startStatus As UShort = 16
        Dim numberOfStatus As UShort = 8

        'ModbusTCP
        tcpClient = New TcpClient(deviceIp, port)
        master = ModbusIpMaster.CreateIp(tcpClient)

        '1秒間受信しなかった場合、例外をスローする
        master.Transport.ReadTimeout = 1000

        'ディスクリート入力の読み込み
        Try
            Dim inputStatus() As Boolean = master.ReadInputs(slaveId, startStatus, numberOfStatus)
            For i As Integer = 0 To inputStatus.Length - 1
                ' i counts from the first requested input, so DI[0] is address 16 and DI[7] is
                ' address 23.
                Console.WriteLine(String.Format("DI[{0}] = {1}", i, inputStatus(i)))
            Next
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try

        Console.WriteLine("Press enter to exit....")
        Console.ReadLine()
    End Sub
End Module
