Imports System.IO
Imports AnaGauges_Config
Imports Xunit

Public Class IniReaderTests

    <Fact>
    Public Sub ReadGivesValueOrDefault()
        ' GetTempFileName creates an empty file, giving a real path that Finally deletes.
        Dim strPath = Path.GetTempFileName()
        Try
            ' A file that does not exist yields the default instead of throwing.
            Assert.Equal("d", New IniReader(strPath & ".missing").ReadString("Alpha", "Key", "d"))
            File.WriteAllLines(strPath, {"; comment", "[Alpha]", "Key = two words  ", "Num=42", "[Beta]", "Key=other"})
            Dim ini As New IniReader(strPath)
            ' Section and key match ignoring case, and spaces around the value are trimmed.
            Assert.Equal("two words", ini.ReadString("alpha", "KEY", "d"))
            Assert.Equal("other", ini.ReadString("Beta", "Key", "d"))
            Assert.Equal("d", ini.ReadString("Alpha", "Missing", "d"))
            Assert.Equal("d", ini.ReadString("Gamma", "Key", "d"))
            Assert.Equal(42, ini.ReadInteger("ALPHA", "num", 0))
            ' Beta has no Num key, so the default 7 comes back.
            Assert.Equal(7, ini.ReadInteger("Beta", "Num", 7))
        Finally
            File.Delete(strPath)
        End Try
    End Sub

    <Fact>
    Public Sub WriteReplacesOrAddsAndKeepsOtherLines()
        Dim strPath = Path.GetTempFileName()
        Try
            File.WriteAllLines(strPath, {"; top", "[Alpha]", "Key=1", "", "[Beta]", "X=2"})
            Dim ini As New IniReader(strPath)
            ' The matched line is rewritten with the key as passed, giving key=5.
            ini.Write("ALPHA", "key", "5")
            ' A new key goes after the section's last entry, before the blank line.
            ini.Write("Alpha", "New", "n")
            ini.Write("Gamma", "G", "g")
            Assert.Equal({"; top", "[Alpha]", "key=5", "New=n", "", "[Beta]", "X=2", "[Gamma]", "G=g"}, File.ReadAllLines(strPath))

            File.Delete(strPath)
            ' Writing to a missing file creates it with section and key.
            ini.Write("S", "K", "v")
            Assert.Equal({"[S]", "K=v"}, File.ReadAllLines(strPath))
        Finally
            File.Delete(strPath)
        End Try
    End Sub

End Class
