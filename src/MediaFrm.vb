Option Explicit On
Public Class MediaFrm
    Dim m_blnStartStop As Boolean 'переменные для запуска и остановки проигрывателя(по любому клику)
    Private Sub MediaFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GlobalizationClass.LocalizeForm(Me) 'Локализация формы и её контролов
        AddHandler Me.FormClosing, AddressOf IntFunction.ClosingMethod 'Добавление обработчика, для корректного завершения
        ' Every control in Panel2 must be a Button, or the typed loop throws.
        For Each ctr As Button In SplitContainer1.Panel2.Controls 'для кнопок проходимся по панели 2 и добавляем им показывающий обработчик
            AddHandler ctr.MouseMove, AddressOf IntFunction.MouseMoveHandler
            AddHandler ctr.MouseLeave, AddressOf IntFunction.MouseLeaveHandler
            System.Threading.Thread.Sleep(1)
        Next ctr
        'Заполнение
        AddHandler TreeView1.NodeMouseDoubleClick, AddressOf ClickHandler 'обработчик для проигрывания
        ' TrimEnd drops the separator that a drive root ends with, so "C:\" gives "C:\Media\";
        ' a share such as "\\server\share" keeps its leading separators.
        Dim MediaPath As String = String.Format("{0}\Media\", New System.IO.DirectoryInfo(IntFunction.MyInfo.MySrcPath).Parent.FullName.TrimEnd("\"c)) 'путь где лежат записи
        TreeView1.Nodes.Clear()
        ' Without the catalogue the tree stays empty.
        If IO.File.Exists(MediaPath & "bbmedia.xml") Then 'если файл с описанием записей(bbmedia.xml) существует, то получаем описание содержащихся там записей
            Dim Fs As New System.IO.FileStream(MediaPath & "bbmedia.xml", System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Dim xp_doc As New System.Xml.XPath.XPathDocument(Fs)
            Fs.Close()
            Dim MediaName As String = ""
            Dim dir As New System.IO.DirectoryInfo(MediaPath)
            Try
                For Each FileObj As System.IO.FileInfo In dir.GetFiles("*.avi")
                    ' Catalogue elements are keyed by the lower-cased file name, e.g. "Intro.AVI"
                    ' is looked up as the element intro.avi under Media; files without an entry,
                    ' such as names that no element can have, are not listed.
                    If xp_doc.CreateNavigator.SelectSingleNode("/Media/*[name()=""" & FileObj.Name.ToLower & """]") IsNot Nothing Then
                        MediaName = xp_doc.CreateNavigator.SelectSingleNode("/Media/*[name()=""" & FileObj.Name.ToLower & """]").Value & ""
                        Dim current As New TreeNode
                        With current
                            .Text = MediaName
                            .Tag = FileObj.FullName
                        End With
                        TreeView1.Nodes.Add(current)
                    End If
                Next
            Catch ex As Exception
                IntFunction.WriteDump(ex)
                Me.Hide()
                My.Forms.ErrDlgFrm.Show()
            End Try
        End If
    End Sub
    Private Sub ClickHandler(ByVal Sender As Object, ByVal e As TreeNodeMouseClickEventArgs)
        If Sender.selectednode.tag IsNot Nothing Then 'если в дереве выбрана нода с записью
            Try
                ' While a started player is still running, the flag is True and the request falls
                ' through to the warning below.
                If m_blnStartStop = False Then 'если проигрыватель не запушен запускаем(проверка для лености пользователя)
                    Dim myProcessStartInfo As New ProcessStartInfo()
                    With myProcessStartInfo
                        ' Quotes keep a path with spaces as one argument.
                        .Arguments = """" & CStr(Sender.selectednode.tag) & """" 'передаём запись
                        .FileName = "wmplayer.exe" 'запускаем
                    End With
                    Dim myProcess As Process = System.Diagnostics.Process.Start(myProcessStartInfo)
                    m_blnStartStop = True 'устанавливаем переменную взапуск
                    ' Returns only once the player process has exited, so the flag stays True for
                    ' the whole playback.
                    Do 'цикл, из которого выходим, когда процесс закрылся
                        ' DoEvents keeps the form answering, so a further request gets the warning.
                        Application.DoEvents()
                        System.Threading.Thread.Sleep(1)
                        If myProcess.HasExited Then Exit Do Else Continue Do
                    Loop
                    m_blnStartStop = False 'устанавливаем в ложь
                    Exit Sub
                End If
                MessageBox.Show(GlobalizationClass.GetResourceValue("ViewMediaWarningMessageText"), Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            Catch ex As Exception
                IntFunction.WriteDump(ex)
                MessageBox.Show(GlobalizationClass.GetResourceValue("ErrorMessageText") & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
End Class
