Imports System.IO

Public Class UltraServices
    ''' <summary>
    ''' Runs one encode and decode round so that both methods have been called once before real use.
    ''' </summary>
    Public Shared Sub WarmUp() '' Compile all methods ''
        Dim compile As String = SuperProtectData("Just For FUN!", "ashuz")
        SuperDecodeData(compile, "ashuz")
    End Sub

    Public Shared Function DecodeDataFromPW(ByVal Target As String, ByVal Password As String) As String
        Try
            Dim r As String = ""
            ' The first character is skipped unread. The layout after it is the swapped data, then
            ' the password block (four characters per password character), then twelve characters
            ' holding the three-digit sum, then four for the random digit.
            Dim locked_data As String = Target.Substring(1)

            Dim pw_rand As Integer = Val(SuperDecodeData(locked_data.Substring(locked_data.Length - 4, 4), "ashuz"))
            Dim pw_sum As Integer = Val(SuperDecodeData(locked_data.Substring(locked_data.Length - 16, 12), "ashuz"))
            ' For example, with password "abc" and random digit 5, the sum block decodes to "008",
            ' giving 8 - 5 = 3 password characters.
            Dim pw_len As Integer = pw_sum - pw_rand

            ' With the example above, the password block is 4 * 3 = 12 characters, so the data
            ' ends 28 characters before the end.
            Dim data_len As Integer = locked_data.Length - (16 + (4 * pw_len))
            Dim tmp_pw As String = SuperDecodeData(locked_data.Substring(data_len, 4 * pw_len), "ashuz")

            If Password = tmp_pw Then
                Dim raw_data As String = locked_data.Substring(0, data_len)
                Dim raw_data_1 As String = raw_data.Substring(0, raw_data.Length / 2)
                Dim raw_data_2 As String = raw_data.Substring(raw_data.Length / 2)
                ' Every code group is four characters long, so the length is even and both halves
                ' are equal. Swapping them again restores the order that EncryptWithPassword
                ' produced.
                Dim data As String = raw_data_2 & raw_data_1
                r = SuperDecodeData(data, "ashuz")
            Else
                Throw New Exception("Wrong Password.")
            End If

            Return r
        Catch ex As Exception When ex.Message <> "Wrong Password."
            Throw New Exception("The file / data is damaged.")
        End Try
    End Function

    Public Shared Function EncryptWithPassword(ByVal Target As String, ByVal Password As String) As String
        Dim r As String = ""
        If Target = "" Then
            Throw New Exception("The Target text cannot be empty.")
        End If
        If Password = "" Then
            Throw New Exception("The password cannot be empty.")
        End If

        If Not Target = "" Then
            If Not Password = "" Then
                'pw_sum = random number + pw length, padded to follow the digit part's format
                Dim pw_rand As Integer = 0
                Dim digit_ready As String = ""
                Dim data As String = ""
                Dim tmp_pw As String = ""
                Dim rand As Random = New Random
                ' Next(0, 9) excludes 9, so the digit is between 0 and 8 and always encodes to a
                ' single four-character group, which the decoder expects.
                pw_rand = rand.Next(0, 9)
                Dim pw_sum As Integer = pw_rand + Password.Length
                Dim digit_format As Integer = pw_sum.ToString.Length

                ' The sum is zero-padded to three digits so that it always fills exactly twelve
                ' encoded characters at the tail.
                If digit_format = 1 Then
                    digit_ready = "00" & pw_sum.ToString
                ElseIf digit_format = 2 Then
                    digit_ready = "0" & pw_sum.ToString
                ElseIf digit_format = 3 Then
                    digit_ready = pw_sum.ToString
                End If

                ' For "abc" and digit 5 this builds "abc0085". The decoder reads the digit and the
                ' sum from the end to find where the password starts.
                tmp_pw = Password & digit_ready & pw_rand.ToString

                Dim protected_Data As String = SuperProtectData(Target, "ashuz")
                Dim protected_data_1 As String = protected_Data.Substring(0, protected_Data.Length / 2)
                Dim protected_data_2 As String = protected_Data.Substring(protected_Data.Length / 2)
                data = protected_data_2 & protected_data_1
                Dim Code_ReadyPw As String = SuperProtectData(tmp_pw, "ashuz")
                ' The output is the settings prefix followed by the half-swapped data and then the
                ' encoded password block.
                r = My.Settings.cver & data & Code_ReadyPw
            End If
        End If

        Return r
    End Function
    Public Shared Function ReadAllEncryptedData(ByVal Path As String, ByVal Args As String) As String
        Dim r As String = ""
        Try
            Dim FileData As String = File.ReadAllText(Path)
            ' Any read or decode exception is swallowed, so a failure returns an empty string.
            r = SuperDecodeData(FileData, Args)

        Catch ex As Exception
        End Try

        Return r
    End Function
    Public Shared Function SuperProtectData(ByVal Target As String, ByVal Args As String) As String
        Dim r As String = ""
        If Target = "" Then
            Throw New Exception("The Target text cannot be empty.")
        End If
        If Not Args = "ashuz" Then
            Throw New Exception("Unknown error occured.")
        End If

        Dim Encrypted_SplittedData As String = ""

        If Not Target.Length = 0 And Args = "ashuz" Then
            Dim charray_data As Char() = Target.ToCharArray
            Dim count As Integer
            For count = 0 To charray_data.Length - 1
                Dim ThisChar As String = charray_data(count)
                Dim AsciiCode As Integer = Asc(ThisChar)
                Dim code As String = ""


                ' The question mark is written as the marker "\:/" followed by the character
                ' itself, four characters in all, instead of being looked up in the table.
                If AsciiCode = 63 Then
                    code = "\:/" & ThisChar
                Else
                    ' The table is indexed by the character code. SuperDecodeData inverts this by
                    ' finding the entry's position, so every entry must be four characters long.
                    code = My.Settings.cryPlist.Item(AsciiCode)
                End If

                Encrypted_SplittedData = Encrypted_SplittedData & code
            Next
        End If
        '' Encrypt everything into these unreadable data, might as well work with them without understanding how ;) ''

        r = Encrypted_SplittedData
        Return r
    End Function
    Public Shared Function SuperDecodeData(ByVal Target As String, ByVal Args As String) As String
        Dim r As String = ""

        If Target = "" Then
            Throw New Exception("The Target text cannot be empty.")
        End If
        If Not Args = "ashuz" Then
            Throw New Exception("Unknown error occured.")
        End If
        If Args = "ashuz" Then
            Dim CodeTable As New List(Of String)

            For Each data As String In My.Settings.cryPlist
                CodeTable.Add(data)
            Next
            Dim ListToDecode As New List(Of String)
            Dim count As Integer
            ' The input is cut into four-character groups. A length that is not a multiple of four
            ' makes the final Substring throw.
            For count = 0 To Target.Length - 1 Step 4
                ListToDecode.Add(Target.Substring(count, 4))
            Next
            For Each en_data As String In ListToDecode
                Dim ThisChar As String
                If en_data.StartsWith("\:/") Then
                    ThisChar = en_data.Substring(3, 1)
                Else
                    Dim AsciiCode As Integer = CodeTable.IndexOf(en_data)
                    ' A group not found in the table gives -1, and Chr(-1) throws.
                    ThisChar = Chr(AsciiCode)
                End If

                r = r & ThisChar
            Next
        End If
        Return r
    End Function

End Class
