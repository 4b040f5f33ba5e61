''' <summary>
''' The settings file of the File menu.
''' </summary>
Public Class SettingsFileTests

    <Fact>
    Public Sub A_saved_file_loads_the_same_values_back_and_a_bad_file_changes_nothing()
        Dim file As String = IO.Path.GetTempFileName()
        LCTPri = 1234
        Op2Link = &HF0F0UI
        DateFormat = 1
        Assert.Equal(1, save_file(file))
        LCTPri = 1
        Op2Link = 0
        DateFormat = 0
        Assert.Equal(1, load_file(file))
        Assert.Equal(1234, LCTPri)
        Assert.Equal(&HF0F0UI, Op2Link)
        Assert.Equal(1, DateFormat)

        IO.File.WriteAllText(file, "LCTPri=7" & vbLf & "NoSuchSetting=1" & vbLf)
        Assert.Equal(0, load_file(file))
        Assert.Equal(1234, LCTPri)
        IO.File.Delete(file)
    End Sub

End Class
