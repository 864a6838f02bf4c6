Imports System.IO
Imports norroRo.Class
Imports Xunit

Public Class IniFileTests
    <Fact>
    Public Sub ValuesRoundTripPerSectionWithDefaultsAndKeepOtherLines()
        Dim path As String = IO.Path.GetTempFileName()
        Try
            File.WriteAllLines(path, {"; kept comment", "[Other]", "Name=left", "", "[Main]", "Size=1"})
            Dim ini As New IniFile(path)
            ini.SetValue("Main", "Name", "right")
            ini.IniWriteString("New", "Name", "fresh")
            ini.SetValue("main", "size", "2")

            Assert.Equal("right", ini.GetValue("Main", "Name", Nothing))
            Assert.Equal("left", ini.GetValue("Other", "Name", Nothing))
            Assert.Equal("fresh", New IniFile(path).GetValue("New", "Name", Nothing))
            Assert.Equal("2", ini.GetValue("Main", "Size", Nothing))
            Assert.Equal("none", ini.GetValue("Main", "Missing", "none"))
            Assert.Equal("none", New IniFile(path & ".absent").GetValue("Main", "Name", "none"))
            Dim lines As String() = File.ReadAllLines(path)
            Assert.Equal("; kept comment", lines(0))
            Assert.Equal(1, lines.Count(Function(l) l = "Name=left"))
        Finally
            File.Delete(path)
        End Try
    End Sub
End Class
