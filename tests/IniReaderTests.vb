Imports Gold__MyMemory_2.workIni

Public Class IniReaderTests

    <Fact>
    Public Sub NamesMatchWithoutCaseDefaultsFillGapsAndALineOutsideSectionsStays()
        ' The file does not exist yet, so this read returns its default.
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".ini")
        Dim ini As New IniReader(file)
        Assert.Equal("Blue", ini.ReadString("Settings", "Motiv", "Blue"))
        ' A line outside any section, written first; the last check expects it to stay the first
        ' line.
        IO.File.WriteAllText(file, "fileCreated")
        ini.Write("Settings", "AutoSave", "True")
        ' Same key in another case: the final contents show it replaces the AutoSave line, new
        ' spelling included.
        ini.Write("Settings", "Autosave", "False")
        ini.Write("Settings", "SizX", 1000)
        ini.Write("NazevPozn", "white", "a=b")
        Assert.Equal("False", ini.ReadString("settings", "AUTOSAVE", "True"))
        Assert.Equal(1000, ini.ReadInteger("Settings", "SizX", 788))
        Assert.Equal(638, ini.ReadInteger("Settings", "SizY", 638))
        ' The value a=b is not a number, so ReadInteger returns the default 788.
        Assert.Equal(788, ini.ReadInteger("NazevPozn", "white", 788))
        Assert.Equal("a=b", ini.ReadString("NazevPozn", "white", ""))
        Assert.Equal("x", ini.ReadString("Nothing", "white", "x"))
        Assert.Equal({"fileCreated", "[Settings]", "Autosave=False", "SizX=1000", "[NazevPozn]", "white=a=b"}, IO.File.ReadAllLines(file))
    End Sub
End Class
