' Shows the errors collected during setup and lets the user either mail the dump files or exit.
' Load fills the list from MyInfo.GetErrMsg and pairs each message by position with the dump file
' at the same index in MyInfo.GetErrDump, which it stores in the item's Tag. Clicking an item
' opens that file. Both buttons run the cleanup batch file in the install path unless the source
' is on a CD drive, count failures in the shared errCount field, and then end the whole
' application with End.
Imports System.IO
Imports System.Net.Mail

Public Class ErrDlgFrm
    Dim errCount As Integer = 0

    ''' <summary>
    ''' A failed send is written to the dump log and counted, but cleanup still runs afterwards.
    ''' Message4Text is shown here only when errCount is above zero.
    ''' </summary>
    Private Sub BtnSendViaEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendViaEmail.Click
        Dim client As New SmtpClient()
        ' The account comes with the server from the mailSettings section of the config file.
        Dim message As New MailMessage
        With message
            .From = New MailAddress("notice@vendor.example")
            .To.Add(New MailAddress("support@vendor.example"))
            .Subject = "Сообщение о наличии ошибки в процессе установки"
            ' Every dump file from MyInfo.GetErrDump is attached, so the mail carries the same
            ' files that the list items point to.
            For Each file In MyInfo.GetErrDump
                .Attachments.Add(New Attachment(file))
            Next
            .IsBodyHtml = False
            .Priority = MailPriority.High
            .Body = "Данное сообщение подготовлено и отправлено помощником установки bb install. Отвечать на него не надо." & vbCrLf & "Информация об возникших ошибках в процессе установки находятся во вложенных файлах."
        End With
        Try
            client.Send(message)
            MessageBox.Show(GetResourceValue("Message5Text"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch exMsgError As Exception
            WriteDump(exMsgError)
            MessageBox.Show(GetResourceValue("ErrorSendingDumpMessageText") & exMsgError.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' errCount is what decides, at the end of this handler, whether the closing
            ' Message4Text notice appears.
            errCount += 1
        End Try
        ' Releases the attachments' dump files before the cleanup script removes them.
        message.Dispose()
        client.Dispose()
        ' The drive is the root of the source path, so "D:\setup" gives "D:\". Cleanup is skipped
        ' when that drive is a CD drive.
        Dim cleanupDrive As New System.IO.DriveInfo(IO.Path.GetPathRoot(MyInfo.MySrcPath))
        If cleanupDrive.DriveType <> DriveType.CDRom Then
            Try
                ' CreateCmdFile returning False means the batch file could not be written, so
                ' StartProcess is not attempted and the failure is counted instead.
                If CreateCmdFile("cleanup.bat") Then
                    If Not StartProcess(MyInfo.MyInstallPath, "cleanup.bat") Then
                        errCount += 1
                    End If
                Else
                    MessageBox.Show(GetResourceValue("FileCreationErrorMessageText"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    errCount += 1
                End If
            Catch ex As Exception
                WriteDump(ex)
                errCount += 1
            End Try
        End If
        Dim message4Text As String = GetResourceValue("Message4Text")
        ' The resource text is formatted only when it holds a placeholder, so "{0}" becomes the
        ' temp directory path; text without braces is shown unchanged.
        If message4Text.IndexOf("{") > -1 Then
            message4Text = String.Format(message4Text, My.Computer.FileSystem.SpecialDirectories.Temp)
        End If
        If errCount > 0 Then
            MessageBox.Show(message4Text, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        End
    End Sub

    ''' <summary>
    ''' Unlike the send handler, this one shows Message4Text unconditionally and before cleanup. Its
    ''' cleanup has no Try block, so an exception from CreateCmdFile or StartProcess is not caught
    ''' here.
    ''' </summary>
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Dim message4Text As String = GetResourceValue("Message4Text")
        If message4Text.IndexOf("{") > -1 Then
            message4Text = String.Format(message4Text, My.Computer.FileSystem.SpecialDirectories.Temp)
        End If
        MessageBox.Show(message4Text, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Dim cleanupDrive As New System.IO.DriveInfo(IO.Path.GetPathRoot(MyInfo.MySrcPath))
        If cleanupDrive.DriveType <> DriveType.CDRom Then
            If CreateCmdFile("cleanup.bat") Then
                If Not StartProcess(MyInfo.MyInstallPath, "cleanup.bat") Then
                    errCount += 1
                End If
            Else
                MessageBox.Show(GetResourceValue("FileCreationErrorMessageText"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                errCount += 1
            End If
        End If
        End
    End Sub

    Private Sub ErrDlgFrm_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Removes the closing handler that Load attached, so the shared closing method is no
        ' longer hooked to this form.
        RemoveHandler FormClosing, AddressOf IntFunction.ClosingMethod
    End Sub

    Private Sub ErrDlgFrm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LocalizeForm(Me)
        AddHandler FormClosing, AddressOf IntFunction.ClosingMethod
        Dim buttonInList As Button
        ' Each control in Panel2 is taken as a Button and given the shared hover handlers.
        For Each buttonInList In Me.SplitContainer1.Panel2.Controls
            AddHandler buttonInList.MouseMove, AddressOf MouseMoveHandler
            AddHandler buttonInList.MouseLeave, AddressOf MouseLeaveHandler
            System.Threading.Thread.Sleep(1)
        Next
        Dim lwCount As Integer = 0
        For Each msgInList In MyInfo.GetErrMsg
            Dim lwMsg As New ListViewItem
            lwMsg.Text = msgInList
            lwMsg.ToolTipText = GetResourceValue("ErrorListToolTipText")
            ' lwCount keeps the two lists in step, so the third message gets GetErrDump item 2;
            ' this relies on both lists being in the same order.
            lwMsg.Tag = MyInfo.GetErrDump.Item(lwCount)
            Me.ListView1.Items.Add(lwMsg)
            lwCount += 1
        Next
    End Sub

    Private Sub ListView1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseClick
        Dim si As New ProcessStartInfo
        With si
            ' The Tag holds the dump file path. Process.Start uses the shell by default, so the
            ' file opens in the program associated with its type.
            .FileName = CStr(ListView1.SelectedItems(0).Tag)
            .WindowStyle = ProcessWindowStyle.Normal
        End With
        Process.Start(si)
    End Sub

    Private Sub tbErrInfo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbErrInfo.TextChanged

    End Sub
End Class
