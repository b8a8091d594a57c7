' Stand-in for the Arduino (ATmega32U4) that runs the sketch 'GamepadUsbControlPanel'.
' It reads the board's command lines on standard input and answers on standard output;
' stubs/with-board puts it behind a serial port. Its first argument is its first active layout.
Module Board

    Sub Main(args As String())
        Dim active As String = args(0)
        Dim line As String = Console.ReadLine()
        Do While line IsNot Nothing
            line = line.Trim()
            If line = "ID" Then
                answer("GamepadUsbControlPanel")
            ElseIf line = "GET" Then
                answer(active)
            ElseIf line.StartsWith("SET ") Then
                active = line.Substring(4).Trim()
                answer(active)
            End If
            line = Console.ReadLine()
        Loop
    End Sub

    Private Sub answer(text As String)
        Console.Out.Write(text & vbLf)
        Console.Out.Flush()
    End Sub
End Module
