Imports System.Net.Sockets
Imports System.Text
Imports System
Imports Modbus.Device
Imports Modbus
Module ReadValue1
    Public UpdateTime As UInteger = 80000
    Public Data0 As UShort = 0
    ' need this because when cannot connect to Classic we still try and display Value. 
    ' Problems arise when protectedMemLocat is less than 15.  In this case when Classic cannot be reached
    ' Data0 remembers the memory from last valid Read and sets ProtectedMemLocat to that memory address.
    Public Data1 As UShort = 0
    Public Data2 As UShort = 0
    Public Data3 As UShort = 0
    Public Data4 As UShort = 0
    Public Data5 As UShort = 0
    Public ipAddress As String = "192.168.0.100"
    Public tcpPort As Integer = 502
    Public slaveID As Byte = 10
    Public ExceptionMessage As String = ""
    Public ExceptionMessage1 As String = ""
    Public ExceptionMessage2 As String = ""
    Private tcpClient As TcpClient
    Public PortNum As Short
    Public register As Short
    ''' <summary>
    ''' VB array bounds are inclusive, so these hold 151 entries, indexes 0 to 150.
    ''' </summary>
    Public ReturnedRegisters(150) As Integer
    Public ReturnedRegisters1(150) As Integer
    Public ReturnedRegisters2(150) As Integer
    Public responseData() As UShort
    Public responseDataB() As UShort
    Public responseData1() As UShort
    Public responseData2() As UShort
    Public Display_BatVoltValue As String
    Public Display_ChargStageValue As String
    Public Display_Aux1Value As String
    Public Display_Aux2Value As String
    Public Classic1_Ip As String
    Public Classic1_Port As String
    Public Classic1_Name As String
    Public Classic1_Serial As String
    Public C1Con_TimeOut As String
    Public C1UpDate_Time As String
    Public Classic2_Ip As String
    Public Classic2_Port As String
    Public Classic2_Name As String
    Public Classic2_Serial As String
    Public C2Con_TimeOut As String
    ''' <summary>
    ''' Opens a new TCP connection on every call. It returns Data0, which on any failure is still
    ''' the value from the last good read.
    ''' </summary>
    Friend Function ReadRegisterValues(ByVal Register As Integer, ByVal NumbOf As Integer)
        Try
            ' Clearing to 151 zeros first means a failed read leaves zeros here rather than the
            ' previous values. GetIdName then builds its name from these zeros, and GetUnitIp its
            ' address from the 10 zeros in responseDataB.
            ReDim ReturnedRegisters(150)
            ReDim responseDataB(9)
            tcpClient = New TcpClient(ipAddress, tcpPort)
            If tcpClient.Connected = True Then
                Dim master = ModbusIpMaster.CreateIp(tcpClient)
                responseData = master.ReadHoldingRegisters(Register, NumbOf)    ' This requests 
                ' Every call also reads 10 registers from &H5000 into responseDataB, whatever
                ' Register asks for. GetUnitIp depends on this.
                responseDataB = master.ReadHoldingRegisters(&H5000, 10)
                Dim size As Integer
                size = responseData.Length
                ' Shrinks the array to the number of registers actually returned, so callers must
                ' not index past NumbOf - 1 after a good read.
                ReDim ReturnedRegisters(0 To size - 1)
                Array.Copy(responseData, ReturnedRegisters, size)               ' gets all the returned values
            Else
                ExceptionMessage = "No Device Found At  Ip/Port  " & ipAddress & ":" & tcpPort
                tcpClient.Close()
                Return Data0
            End If

            If tcpClient.Connected = True Then                            ' if there are several values to write write them.
                ' Only indexes below NumbOf are copied. Data values above that keep whatever an
                ' earlier, longer read left in them.
                If NumbOf > 5 Then
                    Data5 = responseData(5)
                End If
                If NumbOf > 4 Then
                    Data4 = responseData(4)
                End If
                If NumbOf > 3 Then
                    Data3 = responseData(3)
                End If
                If NumbOf > 2 Then
                    Data2 = responseData(2)
                End If
                If NumbOf > 1 Then
                    Data1 = responseData(1)
                End If
                Data0 = responseData(0)
                If tcpClient.Connected = True Then tcpClient.Close()       ' each time connect is reset updated shared variables
            End If
            ' Successful reads return here, before the label update below, and ExceptionMessage is
            ' not cleared. An old error text stays until a new one replaces it.
            Return Data0
        Catch ex As SocketException
            Select Case ex.SocketErrorCode
                Case System.Net.Sockets.SocketError.AccessDenied
                    ExceptionMessage = "Permission denied From Remote Device 10013"
                Case System.Net.Sockets.SocketError.Fault
                    ExceptionMessage = " Bad Ip Address  10014"
                Case System.Net.Sockets.SocketError.TimedOut
                    ExceptionMessage = ipAddress & "Lost Connection or Connection timed out"
                Case System.Net.Sockets.SocketError.ConnectionRefused
                    ExceptionMessage = ipAddress & "Refused Connection On Port :" & tcpPort & "  10061"
                Case System.Net.Sockets.SocketError.IsConnected
                    ExceptionMessage = "Socket is already connected 10156"
                Case System.Net.Sockets.SocketError.AddressNotAvailable
                    ExceptionMessage = ("Requested Remote Ip address/Port Not Valid  10049")
                    ' MsgBox blocks the calling thread until the user dismisses it.
                    MsgBox("The Requested Remote Ip/Port " & ipAddress & ":" & tcpPort & " Is Not Available" & vbCr & "Make sure Device on and Connected to Network." & vbCr & " Make sure Settings, Ip Address/Port is correct.  10049")
                Case Else
                    ExceptionMessage = "Error occurred" & ex.SocketErrorCode
            End Select
        Catch e As InvalidOperationException
            ExceptionMessage = "Error:  " & e.ToString
            ' This path returns before the label update, so this message is stored but not shown.
            Return Data0
        Catch ex As AccessViolationException
            ExceptionMessage = "Error AccessViolation occurred" & ex.ToString
        Catch ex As ArgumentNullException
            ExceptionMessage = "Error ArgumentNullException occurred" & ex.ToString
        Catch ex As Exception
            ExceptionMessage = "Error Exception occurred" & ex.ToString
        Finally
            ' A read that fails after the connection opened closes it too.
            If tcpClient IsNot Nothing Then tcpClient.Close()
        End Try
        ClassicMain.ExceptionMessageTextLabel.Text = ExceptionMessage
        Return Data0
    End Function
    Friend Function GetIdName(ByVal RegisterValue As Integer) As String

        Dim Char_Id As String = ""
        ReadRegisterValues(4209, 4)
        For response As Integer = 0 To 3                        'Cycle through all the returned values.
            Dim value As UShort = ReturnedRegisters(response)   ' unload values form array
            ' Each register gives two characters, low byte first. For example, 0x4241 gives "AB",
            ' so the four registers give 8 characters.
            Dim bytes As Byte() = BitConverter.GetBytes(value)  ' this converts a 16 but value into two 8 bit bytes  
            Char_Id = Char_Id & ChrW(bytes(0)) & ChrW(bytes(1))

        Next
        Return Char_Id
    End Function
    ''' <summary>
    ''' Must follow a ReadRegisterValues call, which sets responseDataB: zeros when it failed.
    ''' </summary>
    Friend Function GetUnitIp(ByVal RegisterValue As Integer) As String
        Dim Unit_Ip As String = ""
        For response As Integer = 1 To 2                        'Cycle through all the returned values.
            Dim value As UShort = responseDataB(response)       ' unload values form array
            Dim bytes As Byte() = BitConverter.GetBytes(value)  ' this converts a 16 but value into two 8 bit bytes  
            Unit_Ip = Unit_Ip & bytes(0) & "." & bytes(1)
            If response = 1 Then
                Unit_Ip = Unit_Ip & "."
            End If
        Next
        Return Unit_Ip
    End Function

    Friend Function ChargeState(ByVal RegisterValue As Integer) As String
        Dim StateOutput As String = "Unknown"
        ' Any code not listed here returns "Unknown".
        Select Case RegisterValue
            Case 0
                StateOutput = "Resting"
            Case 3
                StateOutput = "Absorb"
            Case 4
                StateOutput = "BulkMppt"
            Case 5
                StateOutput = "Float"
            Case 6
                StateOutput = "FloatMppt"
            Case 7
                StateOutput = "Equalize"
            Case 10
                StateOutput = "HyperVoc"
            Case 18
                StateOutput = "EqMppt"
            Case Else
                StateOutput = "Unknown"
        End Select
        Return StateOutput
    End Function

End Module
