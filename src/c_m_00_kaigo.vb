Module c_m_00_kaigo

    ''' <summary>
    ''' Start: reads com and the question number from the command line, looks the question up
    ''' through c_m_01_kaigo.c_03_kaigo and writes what it returns.
    ''' </summary>
    Sub Main(ByVal args As String())
        If args.Length < 2 Then
            Console.WriteLine("usage: KaigoSOtuVer0751 <com> <question number 1YYNNN>")
            Environment.ExitCode = 1
            Exit Sub
        End If
        Console.WriteLine(c_m_01_kaigo.c_03_kaigo(Val(args(0)), Val(args(1)), ""))
    End Sub

End Module
