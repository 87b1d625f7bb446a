' Stand-in for a Classic charge controller, a device that cannot be had here. It listens on
' 127.0.0.1 at the port named on its command line and answers Modbus TCP function 3 (holding
' registers) and function 2 (discrete inputs) from the register file named there, one connection
' after another, until it is stopped. Any other function gets exception code 1.
'
'   mono ClassicDevice.exe <port> <register file>
'
' The register file holds one value a line, at 0-based addresses as sent on the wire, in decimal
' or 0x hex; what it doesn't set reads 0, and text after # is a comment:
'   4114 524      holding register 4114 holds 524
'   di 16 1       discrete input 16 is on
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

Module ClassicDevice
    Private ReadOnly registers As New Dictionary(Of Integer, UShort)
    Private ReadOnly inputs As New HashSet(Of Integer)

    Sub Main(ByVal args As String())
        For Each line As String In File.ReadAllLines(args(1))
            Dim words As String() = line.Split("#"c)(0).Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If words.Length = 3 AndAlso words(0) = "di" Then
                If Number(words(2)) <> 0 Then inputs.Add(Number(words(1)))
            ElseIf words.Length = 2 Then
                registers(Number(words(0))) = CUShort(Number(words(1)))
            End If
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("Classic stand-in listening on 127.0.0.1:" & args(0))
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Try
                    Serve(client.GetStream())
                Catch ex As IOException
                End Try
            End Using
        Loop
    End Sub

    Private Function Number(ByVal word As String) As Integer
        If word.StartsWith("0x", StringComparison.OrdinalIgnoreCase) Then Return Convert.ToInt32(word.Substring(2), 16)
        Return Integer.Parse(word)
    End Function

    ''' <summary>
    ''' Answers requests on one connection until the client closes it.
    ''' </summary>
    Private Sub Serve(ByVal stream As NetworkStream)
        Dim header(6) As Byte
        While Fill(stream, header)
            Dim request(((CInt(header(4)) << 8) Or header(5)) - 2) As Byte
            If Not Fill(stream, request) Then Return
            Dim functionCode As Byte = request(0)
            Dim start As Integer = (CInt(request(1)) << 8) Or request(2)
            Dim count As Integer = (CInt(request(3)) << 8) Or request(4)
            Dim pdu As New List(Of Byte) From {functionCode}
            If functionCode = 3 Then
                pdu.Add(CByte(count * 2))
                For address As Integer = start To start + count - 1
                    Dim value As UShort = 0
                    registers.TryGetValue(address, value)
                    pdu.Add(CByte(value >> 8))
                    pdu.Add(CByte(value And &HFF))
                Next
            ElseIf functionCode = 2 Then
                Dim bits((count + 7) \ 8 - 1) As Byte
                For i As Integer = 0 To count - 1
                    If inputs.Contains(start + i) Then bits(i \ 8) = bits(i \ 8) Or CByte(1 << (i Mod 8))
                Next
                pdu.Add(CByte(bits.Length))
                pdu.AddRange(bits)
            Else
                pdu = New List(Of Byte) From {CByte(functionCode Or &H80), 1}
            End If
            Dim reply As New List(Of Byte) From {header(0), header(1), 0, 0, CByte((pdu.Count + 1) >> 8), CByte((pdu.Count + 1) And &HFF), header(6)}
            reply.AddRange(pdu)
            stream.Write(reply.ToArray(), 0, reply.Count)
        End While
    End Sub

    ''' <summary>
    ''' Fills the buffer from the stream; False when the client closed the connection first.
    ''' </summary>
    Private Function Fill(ByVal stream As NetworkStream, ByVal buffer As Byte()) As Boolean
        Dim done As Integer = 0
        While done < buffer.Length
            Dim n As Integer = stream.Read(buffer, done, buffer.Length - done)
            If n = 0 Then Return False
            done += n
        End While
        Return True
    End Function
End Module
