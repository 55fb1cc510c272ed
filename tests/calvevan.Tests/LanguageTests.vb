''' <summary>
''' Picks a language in LanguageSelectionDialog by combo index, then checks the application culture
''' it sets and WelcomeFrm's localized title and Install caption. Index -1, meaning no selection,
''' gives the same Russian result as index 1.
''' </summary>
Public Class LanguageTests
    <Theory>
    <InlineData(0, "en-US", "bb workspace Setup Wizard", "Install")>
    <InlineData(1, "ru-RU", "Помощник установки системы bb workspace", "Поехали!")>
    <InlineData(-1, "ru-RU", "Помощник установки системы bb workspace", "Поехали!")>
    Public Sub ChosenLanguageLocalizesWelcomeFrm(ByVal Index As Integer, ByVal Culture As String, ByVal Title As String, ByVal InstallText As String)
        Dim Dialog As New LanguageSelectionDialog
        Dialog.Show()
        Dialog.ComboBox1.SelectedIndex = Index
        Dialog.OK_Button.PerformClick()
        Dialog.Close()
        Assert.Equal(Culture, Application.CurrentCulture.Name)

        Dim Welcome As New WelcomeFrm
        GlobalizationClass.LocalizeForm(Welcome)
        Assert.Equal(Title, Welcome.Text)
        Assert.Equal(InstallText, Welcome.btnInstall.Text)
    End Sub
End Class
