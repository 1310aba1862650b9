Imports NetTEMP16

Public Class LanguageSwitchTests

    ''' <summary>
    ''' xUnit creates a new instance for each test, so each test starts with the language files
    ''' copied and the output folder as working folder.
    ''' </summary>
    Public Sub New()
        PrepareProgramFolder()
    End Sub

    <Fact>
    Public Sub ReadsLanguageListDefaultLanguageAndShowText()
        ' Started from another folder, as from a shortcut, the files are still the program's own.
        Directory.SetCurrentDirectory(Path.GetTempPath())
        ' Writing English first keeps the read-back independent of whatever an earlier test left.
        LanguageSwitch.WriteDefaultLanguage("English")
        Dim list As DataTable = LanguageSwitch.GetLanguageList()
        Assert.Equal("English", list.Rows(0)("languageName"))
        Assert.Equal("English", list.Rows(0)("languageValue"))
        Assert.Equal("English", LanguageSwitch.ReadDefaultLanguage())
        Dim showText As Hashtable = LanguageSwitch.ReadShowTextResource("frmTEMPerHUM16", "English")
        For Each key As String In {"NO", "Temperature", "Max", "Min", "Avg", "HUMhum", "HUMmax", "HUMmin", "HUMavg", "Nickname", "sendCount", "sendFaild", "sendSueecss", "selectDir"}
            ' Every key the monitoring window looks up must have text; the key is passed as the
            ' failure message.
            Assert.False(String.IsNullOrEmpty(LanguageSwitch.indexHtValue(showText, key)), key)
        Next
    End Sub

    <Fact>
    Public Sub LanguageWithoutItsOwnFileFallsBackToEnglish()
        ' No file exists for Klingon, so the English text comes back instead of an empty value.
        Dim showText As Hashtable = LanguageSwitch.ReadShowTextResource("frmTEMPerHUM16", "Klingon")
        Assert.Equal("Nickname", LanguageSwitch.indexHtValue(showText, "Nickname"))
    End Sub

End Class
