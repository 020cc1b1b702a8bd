' Stand-in for the stepping-motor drive, a device that is not here. It opens the drive end of a
' pseudo-terminal pair (the path given as its argument) and answers the program's serial protocol
' as a plain register store: every ID starts at 0 and a read returns what was last written; nothing
' of the motor is simulated. Each write is logged on standard output as "ID = value".
Imports System.IO
Imports System.Text

Module Drive
    Private Const STX As Char = ChrW(2), ETX As Char = ChrW(3), ACK As Char = ChrW(6), NAK As Char = ChrW(&H15)
    Private ReadOnly Registers As New Dictionary(Of Integer, Long)

    Sub Main(ByVal args As String())
        ' One stream each way: a single read-write FileStream on a terminal writes back what its
        ' buffer holds of the input.
        Using port As New FileStream(args(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1),
              answers As New FileStream(args(0), FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
            Dim frame As New StringBuilder()
            Dim inFrame As Boolean = False
            Do
                Dim b As Integer = port.ReadByte()
                If b < 0 Then Exit Do
                If b = AscW(STX) Then
                    frame.Clear()
                    inFrame = True
                ElseIf b = AscW(ETX) And inFrame Then
                    inFrame = False
                    Dim answer As Byte() = Encoding.ASCII.GetBytes(Reply(frame.ToString()))
                    answers.Write(answer, 0, answer.Length)
                    answers.Flush()
                ElseIf inFrame Then
                    frame.Append(ChrW(b))
                End If
                ' Bytes outside a frame, such as the program's ACK after a data frame, are ignored.
            Loop
        End Using
    End Sub

    ''' <summary>
    ''' Answers one frame's text (payload and checksum): "1IIII;" reads ID IIII ("10000;" is the
    ''' connect request), "2IIII,V...;" writes it; a wrong checksum or a payload it can't read gets NAK.
    ''' </summary>
    Function Reply(ByVal text As String) As String
        If text.Length < 10 Then Return NAK
        Dim payload As String = text.Substring(0, text.Length - 4)
        If text.Substring(text.Length - 4) <> CheckSum(payload) Or Not payload.EndsWith(";") Then Return NAK
        Try
            Dim idText As String = payload.Substring(1, 4)
            Dim id As Integer = Convert.ToInt32(idText, 16)
            If payload(0) = "1"c And payload.Length = 6 Then
                Dim value As Long = 0
                Registers.TryGetValue(id, value)
                ' IDs from 1000 up are 32-bit (8 hex digits), lower IDs 16-bit (4 digits).
                Dim data As String = "1" & idText & "," & If(id >= 1000, (value And &HFFFFFFFFL).ToString("X8"), (value And &HFFFFL).ToString("X4")) & ";"
                Return STX & data & CheckSum(data) & ETX
            ElseIf payload(0) = "2"c And payload(5) = ","c Then
                Registers(id) = Convert.ToInt64(payload.Substring(6, payload.Length - 7), 16)
                Console.WriteLine("{0} = {1}", id, Registers(id))
                Return ACK
            End If
        Catch ex As FormatException
        Catch ex As ArgumentException
        End Try
        Return NAK
    End Function

    ''' <summary>The sum of the character codes, as its last four hex digits.</summary>
    Function CheckSum(ByVal payload As String) As String
        Dim sum As Integer = 0
        For Each c As Char In payload
            sum += AscW(c)
        Next
        Return (sum And &HFFFF).ToString("X4")
    End Function
End Module
