' The library's caller: locks the note read from standard input with the first argument,
' unlocks it with the second (default: the same), then encodes it to a file and reads it back.
Module Program
    Sub Main(ByVal args As String())
        Dim text As String = Console.In.ReadToEnd()
        Dim password As String = args(0)
        Dim unlockWith As String = If(args.Length > 1, args(1), password)

        UltraServices.WarmUp()
        Dim locked As String = Attempt(Function() UltraServices.EncryptWithPassword(text, password))
        Console.WriteLine(locked)
        Console.WriteLine(Attempt(Function() UltraServices.DecodeDataFromPW(locked, unlockWith)))

        Dim notePath As String = IO.Path.GetTempFileName()
        Console.WriteLine(Attempt(Function()
                                      IO.File.WriteAllText(notePath, UltraServices.SuperProtectData(text, "ashuz"))
                                      Return UltraServices.ReadAllEncryptedData(notePath, "ashuz")
                                  End Function))
        IO.File.Delete(notePath)
    End Sub

    Private Function Attempt(ByVal action As Func(Of String)) As String
        Try
            Return action()
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function
End Module
