''' <summary>
''' Clears and saves the first-run setting on load, then fills the language combo box from
''' LanguageSwitch.GetLanguageList(). It stores the picked language as the default whenever the
''' selection changes after loading. The OK button only hides the form rather than closing it.
''' </summary>
Public Class FormFirsSelectLanguage
    Dim isLoad As Boolean = False

    Private Sub FormFirsSelectLanguage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        My.Settings.firstRunProgramer = False
        My.Settings.Save()
        cboLanguageList.DataSource = LanguageSwitch.GetLanguageList()
        cboLanguageList.DisplayMember = "languageName"
        cboLanguageList.ValueMember = "languageValue"
        ' Set only after binding, so that selection-change events raised while the data source is
        ' being assigned do not write a default language.
        isLoad = True

    End Sub

    Private Sub cboLanguageList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLanguageList.SelectedIndexChanged
        If isLoad Then
            LanguageSwitch.WriteDefaultLanguage(CStr(cboLanguageList.SelectedValue))
        End If
    End Sub

    Private Sub btnLanguageOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLanguageOk.Click
        Me.Hide()
    End Sub
End Class
