''' <summary>
''' Acts as the installer's start screen: it first shows the language dialog modally, so
''' localization runs only after that dialog closes, then shows a product version and picks full or
''' express mode from the drive type. Every button directly on the form shares one click handler and
''' two hover handlers that swap its image, and the click handler dispatches by button name to other
''' forms or to launching a file. MyInfo.IsExpressMode, set during load, later decides what the help
''' button opens.
''' </summary>
Public Class WelcomeFrm

    Private Sub WelcomeFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LanguageSelectionDialog.ShowDialog()
        GlobalizationClass.LocalizeForm(Me)
        ' Appends to the label's existing text. The file is the one in the program's own folder.
        lblVersion.Text &= FileVersionInfo.GetVersionInfo(IO.Path.Combine(My.Application.Info.DirectoryPath, "calvevan.exe")).ProductVersion
        ' GetPathRoot takes the drive of the current directory, e.g. "D:\setup" gives "D:\".
        ' Anything other than a CD-ROM drive switches to express mode.
        If New IO.DriveInfo(IO.Path.GetPathRoot(My.Computer.FileSystem.CurrentDirectory)).DriveType <> IO.DriveType.CDRom Then
            btnLearn.Enabled = False
            MyInfo.IsExpressMode = True
        End If
        AddHandler Me.FormClosing, New FormClosingEventHandler(AddressOf ClosingMethod)
        Dim co As Object
        ' Only direct children of the form are scanned, so a button inside a panel or group box
        ' gets none of these handlers.
        For Each co In Me.Controls
            If TypeOf co Is Button Then
                AddHandler DirectCast(co, Button).Click, _
                           New EventHandler(AddressOf BtnClickHandler)
                AddHandler DirectCast(co, Button).MouseMove, _
                           New Windows.Forms.MouseEventHandler(AddressOf MouseMoveHandler)
                AddHandler DirectCast(co, Button).MouseLeave, _
                           New EventHandler(AddressOf MouseLeaveHandler)
            End If
        Next
    End Sub
    Private Sub BtnClickHandler(ByVal sender As Object, _
                            ByVal e As System.EventArgs)
        ' sender is typed as Object, so .image, .name and .tag are resolved at run time, which
        ' needs Option Strict Off.
        sender.image = My.Resources._12button_pressed
        Select Case sender.name
            Case btnPrerequres.Name
                Me.Hide()
                ReqFrm.Show()
            Case btnSite.Name
                Try
                    Dim startInfo As New ProcessStartInfo()
                    With startInfo
                        ' The target is the button's Tag, so changing what this button opens means
                        ' changing that Tag.
                        .FileName = sender.tag
                    End With
                    Process.Start(startInfo)
                Catch ex As Exception
                    ' Any failure to start the target is dumped, then this form is hidden and the
                    ' error dialog shown.
                    WriteDump(ex)
                    Me.Hide()
                    ErrDlgFrm.Show()
                End Try
            Case btnInstall.Name
                Me.Hide()
                LicenseFrm.Show()
            Case btnLearn.Name
                Me.Hide()
                MediaFrm.Show()
            Case btnHelp.Name
                ' Express mode opens the Tag target; from a CD it opens help.chm instead.
                If MyInfo.IsExpressMode = True Then
                    Try
                        Dim startInfo As New ProcessStartInfo()
                        With startInfo
                            .FileName = sender.tag
                        End With
                        Process.Start(startInfo)
                    Catch ex As Exception
                        WriteDump(ex)
                        Me.Hide()
                        ErrDlgFrm.Show()
                    End Try
                Else
                    Try
                        Dim startInfo As New ProcessStartInfo()
                        With startInfo
                            ' CurDir() is the same current directory whose drive was tested at
                            ' load, so on a CD the help file comes from the disc.
                            .FileName = CurDir() & "\" & "help.chm"
                        End With
                        Process.Start(startInfo)
                    Catch ex As Exception
                        WriteDump(ex)
                        Me.Hide()
                        ErrDlgFrm.Show()
                    End Try
                End If
        End Select
    End Sub
    Private Sub MouseMoveHandler(ByVal sender As Object, _
                               ByVal e As Windows.Forms.MouseEventArgs)
        ' MouseMove fires repeatedly, so after a click the pressed image is soon replaced by this
        ' hover image.
        sender.Image = My.Resources._12button_over
    End Sub
    Private Sub MouseLeaveHandler(ByVal sender As Object, _
                                 ByVal e As System.EventArgs)
        ' Leaving the button always restores the default image, whatever state it was in.
        sender.Image = My.Resources._12button_default
    End Sub

    Private Sub btnInstall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInstall.Click

    End Sub
End Class
