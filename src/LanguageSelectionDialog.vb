' Lets the user choose the UI language and applies it as the application culture. Load localizes
' the form, fills the combo box with GlobalizationClass culture names and preselects the current
' one. OK turns the selection into a CultureInfo, sets it and returns OK, while any other close
' ends the application.
Imports System.Globalization

''' <summary>
''' Any item containing "English" picks en-US; every other item, or none, picks ru-RU.
''' </summary>
Public Class LanguageSelectionDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim cInfo As CultureInfo = Application.CurrentCulture

        ' Appending an empty string turns a Nothing selection into an empty string, so IndexOf is
        ' never called on Nothing; the match is case-sensitive.
        If (ComboBox1.SelectedItem & "").IndexOf("English") > -1 Then
            cInfo = New CultureInfo("en-us")
        Else
            cInfo = New CultureInfo("ru-ru")
        End If

        ' A failure to set the culture is only written to the console, and the dialog still
        ' returns OK.
        Try
            System.Windows.Forms.Application.CurrentCulture = cInfo
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub LanguageSelectionDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        GlobalizationClass.LocalizeForm(Me)
        ComboBox1.Items.Clear()

        For Each name As String In GlobalizationClass.AddCulturesToTree()
            ComboBox1.Items.Add(name)
        Next

        ' A name missing from the list gives index -1, leaving nothing selected, so OK picks ru-RU.
        ComboBox1.SelectedIndex = ComboBox1.Items.IndexOf(GlobalizationClass.GetCurrentCultureName())
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub LanguageSelectionDialog_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancel, the title-bar close or any other non-OK close stops the whole application with
        ' End instead of returning to the caller.
        If DialogResult <> System.Windows.Forms.DialogResult.OK Then
            e.Cancel = False
            End
        End If
    End Sub
End Class
