' The unit stand-in's start: UnitStandIn HOST:PORT [MEMORYFILE]. The memory file and the standard
' input take lines "AAAA=WWWW" (hex) that set a word, as the unit's own inputs would.
Module Program

    Sub Main(ByVal args As String())
        If args.Length < 1 Then
            Console.WriteLine("usage: UnitStandIn HOST:PORT [MEMORYFILE]")
            Return
        End If
        Dim parts As String() = args(0).Split(":"c)
        Dim unit As New UnitServer(IPAddress.Parse(parts(0)), CInt(parts(1)))
        If args.Length > 1 Then
            For Each line As String In File.ReadAllLines(args(1))
                unit.SetWord(line)
            Next
        End If
        unit.Start()
        Console.WriteLine("unit stand-in listening on " & parts(0) & ":" & unit.Port)
        Dim typed As String = Console.ReadLine()
        Do While typed IsNot Nothing
            unit.SetWord(typed)
            typed = Console.ReadLine()
        Loop
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Module
