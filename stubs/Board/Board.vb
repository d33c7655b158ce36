' Stand-in for the evaluation board's MSP430 (a device that is not here). It reads five-byte
' commands from standard input, prints each one decoded on a line of standard error, and answers
' each with three bytes on standard output: the command byte and the two bytes after it.
Module Board
    Sub Main()
        Dim input As IO.Stream = Console.OpenStandardInput()
        Dim output As IO.Stream = Console.OpenStandardOutput()
        Dim msg(4) As Byte
        Do
            Dim count As Integer = 0
            While count < 5
                Dim read As Integer = input.Read(msg, count, 5 - count)
                If read = 0 Then Return
                count += read
            End While
            Console.Error.WriteLine(Decode(msg))
            output.Write(msg, 0, 3)
            output.Flush()
        Loop
    End Sub

    Function Decode(ByVal msg As Byte()) As String
        Select Case msg(0)
            Case &H0
                Return String.Format("SET_GPIO nSleep={0} Mode2={1} Mode1={2}", msg(1) And 1, (msg(1) >> 1) And 1, (msg(1) >> 2) And 1)
            Case &H1
                Return "PWM_ENABLE duty " & msg(1)
            Case &H2
                Return "PWM_PHASE duty " & msg(1)
            Case &HF1
                Return "RESET_MCU"
            Case Else
                Return "unknown command " & BitConverter.ToString(msg)
        End Select
    End Function
End Module
