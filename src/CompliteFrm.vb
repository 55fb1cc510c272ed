' Runs the finishing step of a setup flow. On load, the form is localized and hover and
' check-state handlers are attached to the controls in its panels. Clicking the finish button runs
' each checked option in turn: start the program, open help, delete backups, start the updater.
' Unless the setup source is a CD drive, it then starts a hidden purge batch in the temp folder
' and ends the whole application.
Imports System.Threading

Public Class CompliteFrm

    Private Sub BtnComplite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComplite.Click

        ' Shows the pressed image before the slower work below, since the application ends when
        ' this handler finishes.
        btnComplite.Image = My.Resources.button_nextbackquit_pressed

        Try
            If CBRun.Checked Then
                Dim pi As New ProcessStartInfo
                With pi
                    ' Replace collapses a doubled separator when the install path already ends in
                    ' a backslash, e.g. "C:\App\" gives "C:\App\\Edocs.exe" and then
                    ' "C:\App\Edocs.exe".
                    .FileName = String.Format("{0}\{1}", MyInfo.MyInstallPath, "Edocs.exe").Replace("\\", "\")
                    .WorkingDirectory = MyInfo.MyInstallPath
                    .UseShellExecute = True
                    .WindowStyle = ProcessWindowStyle.Maximized
                End With
                Process.Start(pi)
            End If

            If CBOpenHelp.Checked Then
                Dim pi As New ProcessStartInfo
                With pi
                    ' Only a bare name is given here, with the install folder set as the working
                    ' directory.
                    .FileName = "Help.chm"
                    .WorkingDirectory = MyInfo.MyInstallPath
                    .WindowStyle = ProcessWindowStyle.Normal
                End With
                Process.Start(pi)
            End If

            If CBDeleteBakDB.Checked Then
                Dim di As New IO.DirectoryInfo(MyInfo.MyInstallPath)
                ' GetFiles with a pattern and no search option looks only at the top level of the
                ' install folder, not its subfolders.
                For Each file As System.IO.FileInfo In di.GetFiles("*.bak")
                    System.IO.File.Delete(file.FullName)
                Next
            End If

            If CBCheckUpdate.Checked Then
                Dim pi As New ProcessStartInfo
                With pi
                    .FileName = String.Format("{0}\{1}", MyInfo.MyInstallPath, "bbupdate.exe").Replace("\\", "\")
                    .WorkingDirectory = MyInfo.MyInstallPath
                    .UseShellExecute = True
                    .WindowStyle = ProcessWindowStyle.Normal
                End With
                Process.Start(pi)
            End If
        Catch ex As Exception
            ' An exception skips the remaining checked options, but the code still goes on to the
            ' purge step and ends the application.
            WriteDump(ex)
            MessageBox.Show(GlobalizationClass.GetResourceValue("ErrorMessageText") & ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Try
        End Try

        Try
            ' Takes the text before the first backslash as the drive, e.g. "D:\Setup" gives "D:".
            Dim di As New System.IO.DriveInfo(MyInfo.MySrcPath.Split("\")(0))
            If di.DriveType <> IO.DriveType.CDRom Then
                Dim pi As New ProcessStartInfo
                With pi
                    ' The temp path is quoted so that a path with spaces reaches the batch file as
                    ' one argument.
                    .Arguments = """" & My.Computer.FileSystem.SpecialDirectories.Temp + "\BBTemp" & """"
                    .FileName = My.Computer.FileSystem.SpecialDirectories.Temp + "\BBTemp\purge.bat"
                    .WorkingDirectory = My.Computer.FileSystem.SpecialDirectories.Temp + "\BBTemp"
                    .WindowStyle = ProcessWindowStyle.Hidden
                End With
                Process.Start(pi)
            End If
        Catch ex As Exception

        End Try

        End

    End Sub

    Private Sub CompliteFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GlobalizationClass.LocalizeForm(Me)

        ' Each control in this panel is typed as a Button, so any other kind of control here would
        ' cause an invalid cast.
        For Each ctrl As Button In SplitContainer1.Panel2.Controls
            AddHandler ctrl.MouseMove, AddressOf MouseMoveHandler
            AddHandler ctrl.MouseLeave, AddressOf MouseLeaveHandler
            Thread.Sleep(1)
        Next

        For Each ctrl In SplitContainer2.Panel2.Controls
            ' Other controls in this panel are skipped without handlers.
            If TypeOf ctrl Is CheckBox Then
                AddHandler CType(ctrl, CheckBox).CheckStateChanged, AddressOf CheckBoxCheckedChangedMethod
                AddHandler CType(ctrl, CheckBox).MouseMove, AddressOf CheckBoxMouseMoveMethod
                AddHandler CType(ctrl, CheckBox).MouseLeave, AddressOf CheckBoxMouseLeaveMethod
            End If
            Thread.Sleep(1)
        Next
    End Sub

    Private Sub CBCheckUpdate_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBCheckUpdate.CheckedChanged

    End Sub
End Class
