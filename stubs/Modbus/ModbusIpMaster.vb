' Stand-in for the NModbus4 package (namespaces Modbus and Modbus.Device), which no registry here
' serves. It holds only what this program calls: a Modbus TCP master that reads holding registers
' (function 3) and discrete inputs (function 2) with real MBAP framing.
Imports System.IO
Imports System.Net.Sockets

Namespace Modbus
    ''' <summary>
    ''' Raised when the device answers with a Modbus exception response.
    ''' </summary>
    Public Class SlaveException
        Inherits Exception
        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class
End Namespace

Namespace Modbus.Device
    Public Class ModbusTransport
        Private ReadOnly stream As NetworkStream

        Friend Sub New(ByVal stream As NetworkStream)
            Me.stream = stream
        End Sub

        ''' <summary>
        ''' Milliseconds that a read of the reply may wait before it fails.
        ''' </summary>
        Public Property ReadTimeout As Integer
            Get
                Return stream.ReadTimeout
            End Get
            Set(ByVal value As Integer)
                stream.ReadTimeout = value
            End Set
        End Property
    End Class

    Public Class ModbusIpMaster
        Private ReadOnly stream As NetworkStream
        Private transactionId As Integer
        Public ReadOnly Property Transport As ModbusTransport

        Private Sub New(ByVal client As TcpClient)
            stream = client.GetStream()
            ' A reply that never comes fails after one second unless the caller sets another time.
            stream.ReadTimeout = 1000
            Transport = New ModbusTransport(stream)
        End Sub

        Public Shared Function CreateIp(ByVal client As TcpClient) As ModbusIpMaster
            Return New ModbusIpMaster(client)
        End Function

        Public Function ReadHoldingRegisters(ByVal startAddress As UShort, ByVal numberOfPoints As UShort) As UShort()
            Dim data As Byte() = Request(0, 3, startAddress, numberOfPoints, numberOfPoints * 2)
            Dim values(numberOfPoints - 1) As UShort
            For i As Integer = 0 To numberOfPoints - 1
                values(i) = CUShort(CInt(data(2 * i)) << 8 Or data(2 * i + 1))
            Next
            Return values
        End Function

        Public Function ReadInputs(ByVal slaveAddress As Byte, ByVal startAddress As UShort, ByVal numberOfPoints As UShort) As Boolean()
            Dim data As Byte() = Request(slaveAddress, 2, startAddress, numberOfPoints, (numberOfPoints + 7) \ 8)
            Dim values(numberOfPoints - 1) As Boolean
            For i As Integer = 0 To numberOfPoints - 1
                values(i) = ((CInt(data(i \ 8)) >> (i Mod 8)) And 1) = 1
            Next
            Return values
        End Function

        ''' <summary>
        ''' Sends one request and returns the data bytes of its reply, those after the byte count.
        ''' </summary>
        Private Function Request(ByVal unit As Byte, ByVal functionCode As Byte, ByVal start As UShort, ByVal count As UShort, ByVal byteCount As Integer) As Byte()
            transactionId = (transactionId + 1) And &HFFFF
            Dim frame As Byte() = {CByte(transactionId >> 8), CByte(transactionId And &HFF), 0, 0, 0, 6, unit, functionCode,
                                   CByte(start >> 8), CByte(start And &HFF), CByte(count >> 8), CByte(count And &HFF)}
            stream.Write(frame, 0, frame.Length)
            Dim header As Byte() = ReadExactly(7)
            Dim length As Integer = CInt(header(4)) << 8 Or header(5)
            If length < 3 Then Throw New IOException("The Modbus reply was cut short.")
            Dim pdu As Byte() = ReadExactly(length - 1)
            If pdu(0) = (functionCode Or &H80) Then
                Throw New Global.Modbus.SlaveException("Modbus exception code " & pdu(1) & " for function " & functionCode & ".")
            End If
            If pdu(0) <> functionCode OrElse pdu(1) < byteCount OrElse pdu.Length < 2 + byteCount Then
                Throw New IOException("The Modbus reply was cut short.")
            End If
            Dim data(byteCount - 1) As Byte
            Array.Copy(pdu, 2, data, 0, byteCount)
            Return data
        End Function

        Private Function ReadExactly(ByVal count As Integer) As Byte()
            Dim buffer(count - 1) As Byte
            Dim done As Integer = 0
            While done < count
                Dim n As Integer = stream.Read(buffer, done, count - done)
                If n = 0 Then Throw New IOException("The Modbus reply was cut short.")
                done += n
            End While
            Return buffer
        End Function
    End Class
End Namespace
