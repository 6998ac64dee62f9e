''' <summary>
''' Exercises UltraServices through its public calls with xUnit: password locking and unlocking,
''' keyed encoding and decoding, reading an encoded file back, and warm-up. Each fact builds its own
''' data from the shared Note constant and its own temp file, so the facts share no state and can
''' run in any order. Failures are checked by exact message text through MessageOf, so rewording any
''' error in UltraServices breaks these tests.
''' </summary>
Public Class UltraServicesTests
    ''' <summary>
    ''' Mixes CRLF, a lone LF, a tab and question marks, so a round trip must keep line endings and
    ''' punctuation byte for byte.
    ''' </summary>
    Private Const Note As String = "Groceries? milk" & vbCrLf & vbTab & "eggs?" & vbLf & "bread"

    ''' <summary>
    ''' Accepts any exception type, so only the message is pinned, not the exception class.
    ''' </summary>
    Private Shared Function MessageOf(ByVal action As Action) As String
        Return Assert.ThrowsAny(Of Exception)(action).Message
    End Function

    <Fact>
    Public Sub LockHidesTheNoteBehindTheVersion()
        Dim locked As String = UltraServices.EncryptWithPassword(Note, "hunter2")
        Assert.StartsWith("1", locked) ' My.Settings.cver
        Assert.DoesNotContain("Groceries", locked)
        Assert.DoesNotContain("hunter2", locked)
        Assert.Equal("The Target text cannot be empty.", MessageOf(Sub() UltraServices.EncryptWithPassword("", "hunter2")))
        Assert.Equal("The password cannot be empty.", MessageOf(Sub() UltraServices.EncryptWithPassword(Note, "")))
    End Sub

    <Fact>
    Public Sub UnlockGivesBackTheNote()
        Dim locked As String = UltraServices.EncryptWithPassword(Note, "hunter2")
        Assert.Equal(Note, UltraServices.DecodeDataFromPW(locked, "hunter2"))
        Assert.Equal("Wrong Password.", MessageOf(Sub() UltraServices.DecodeDataFromPW(locked, "hunter3")))
        ' Dropping the last character must be reported as damage, not as a wrong password.
        Assert.Equal("The file / data is damaged.", MessageOf(Sub() UltraServices.DecodeDataFromPW(locked.Substring(0, locked.Length - 1), "hunter2")))
    End Sub

    <Fact>
    Public Sub TableEncodingRoundTrips()
        Dim encoded As String = UltraServices.SuperProtectData(Note, "ashuz")
        Assert.DoesNotContain("Groceries", encoded)
        Assert.Equal(Note, UltraServices.SuperDecodeData(encoded, "ashuz"))
        ' A key other than the one used here fails on encoding as well as decoding.
        Assert.Equal("Unknown error occured.", MessageOf(Sub() UltraServices.SuperProtectData(Note, "other")))
        Assert.Equal("Unknown error occured.", MessageOf(Sub() UltraServices.SuperDecodeData(encoded, "other")))
        Assert.Equal("The Target text cannot be empty.", MessageOf(Sub() UltraServices.SuperProtectData("", "ashuz")))
        Assert.Equal("The Target text cannot be empty.", MessageOf(Sub() UltraServices.SuperDecodeData("", "ashuz")))
    End Sub

    <Fact>
    Public Sub ReadsAnEncodedFile()
        Dim path As String = IO.Path.GetTempFileName()
        Try
            IO.File.WriteAllText(path, UltraServices.SuperProtectData(Note, "ashuz"))
            Assert.Equal(Note, UltraServices.ReadAllEncryptedData(path, "ashuz"))
        Finally
            IO.File.Delete(path)
        End Try
        ' Reading a file that no longer exists returns an empty string instead of throwing.
        Assert.Equal("", UltraServices.ReadAllEncryptedData(path, "ashuz"))
    End Sub

    <Fact>
    Public Sub WarmUpRunsBothDirections()
        ' Passes as long as WarmUp throws nothing.
        UltraServices.WarmUp()
    End Sub
End Class
