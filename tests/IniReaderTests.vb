Imports Gold_TimeOff.workIni

Public Class IniReaderTests
    Implements IDisposable

    ''' <summary>
    ''' GetTempFileName creates an empty file, so each test starts from an existing but empty INI;
    ''' Dispose removes it.
    ''' </summary>
    Private ReadOnly path As String = IO.Path.GetTempFileName()

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub MissingFileSectionOrKeyGivesTheDefault()
        ' The file is deleted first so that the missing-file path is exercised.
        IO.File.Delete(path)
        Dim ini As New IniReader(path)
        Assert.Equal("x", ini.ReadString("Stat", "StSum", "x"))
        Assert.Empty(ini.GetSectionNames())
        ini.Write("Stat", "StSum", 4)
        ' After the write, Stat exists, so these two reads cover a missing section and a missing
        ' key in an existing section.
        Assert.Equal(7, ini.ReadInteger("Jiná", "StSum", 7))
        Assert.Equal(7, ini.ReadInteger("Stat", "StLast", 7))
        Assert.Null(ini.ReadString("Stat", "Chybí", Nothing))

        ' A write that can't be saved (a folder stands in the file's place) is dropped.
        IO.File.Delete(path)
        ' With a folder at the path, File.Exists is false, so Lines gives no lines, and the failed
        ' save is caught inside Save.
        IO.Directory.CreateDirectory(path)
        Try
            ini.Write("Stat", "StSum", 4)
            Assert.Equal(7, ini.ReadInteger("Stat", "StSum", 7))
        Finally
            ' The folder is removed in Finally so that it is gone even when the assert fails.
            IO.Directory.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub ValuesAreReadAsTheirTypes()
        Dim ini As New IniReader(path)
        ini.Write("General", "Opac", 85)
        ini.Write("General", "OnTop", True)
        ini.Write("General", "Text", "abc")
        Assert.Equal(85, ini.ReadInteger("general", "OPAC", 0))
        Assert.True(ini.ReadBoolean("General", "OnTop", False))
        ' "abc" parses as neither an integer nor a Boolean, so both reads give their defaults.
        Assert.Equal(3, ini.ReadInteger("General", "Text", 3))
        Assert.True(ini.ReadBoolean("General", "Text", True))
    End Sub

    <Fact>
    Public Sub WritesReplaceInPlaceAndKeepSectionsInOrder()
        Dim ini As New IniReader(path)
        ini.Write("Ráno", "Action", "btnAkceVypnout")
        ini.Write("Večer", "Action", "btnAkceZpráva")
        ' This lands after Ráno's Action line and before [Večer], as the expected file below
        ' shows.
        ini.Write("Ráno", "tbČasČas", "06:00:00")
        ini.Write("Ráno", "Action", "btnAkceRestart")
        ini.Write("Žluťoučký kůň", "tbUpřesnění1", "Příliš úpělo")
        Assert.Equal({"Ráno", "Večer", "Žluťoučký kůň"}, ini.GetSectionNames())
        Assert.Equal("btnAkceRestart", ini.ReadString("Ráno", "Action", ""))
        Assert.Equal("06:00:00", ini.ReadString("Ráno", "tbČasČas", ""))
        Assert.Equal("Příliš úpělo", New IniReader(path).ReadString("Žluťoučký kůň", "tbUpřesnění1", ""))
        Assert.Equal({"[Ráno]", "Action=btnAkceRestart", "tbČasČas=06:00:00", "[Večer]", "Action=btnAkceZpráva", "[Žluťoučký kůň]", "tbUpřesnění1=Příliš úpělo"},
                     IO.File.ReadAllLines(path))

        ini.DeleteKey("Ráno", "Action")
        ' A missing key leaves the file untouched; it is not rewritten.
        ini.DeleteKey("Ráno", "Chybí")
        Assert.Equal("-", ini.ReadString("Ráno", "Action", "-"))
        Assert.Equal("06:00:00", ini.ReadString("Ráno", "tbČasČas", ""))
        Assert.Equal("btnAkceZpráva", ini.ReadString("Večer", "Action", ""))
    End Sub
End Class
