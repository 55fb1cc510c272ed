' Shared helpers for an installer, all working through the shared MyInfo setup state. The registry
' helpers find the SQL Server instance named in MyInfo.MyInstance and its data folder, find
' installed programs and .NET versions, and check the CPU architecture. The SQL helpers use the
' MyInfo credentials to test a login and read the folder of the master database. Other helpers
' print the license text from LicenseFrm page by page and check drive space. WriteDump is the
' common error sink: it writes a dump to the temp folder and records it in MyInfo. CreateCmdFile
' must run before StartProcess with the same file name, so that a hidden cleanup script can wait
' for this program to exit and then delete a folder.
Imports System.Runtime.CompilerServices
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports System.Collections.ObjectModel


Public Class IntFunction
    ''' <summary>
    ''' Shared setup state. Methods here read MyInstance, MySQLUser, MySQLPass and MyInstallPath
    ''' from it, and write MyDBPath, LicenseBinaryData and error dump details into it.
    ''' </summary>
    Public Shared MyInfo As New SetupInfo
    ''' <summary>
    ''' Declared WithEvents so that PDoc_PrintPage receives its PrintPage events. Print attaches it
    ''' to PDlg before each print job.
    ''' </summary>
    Private Shared WithEvents PDoc As New PrintDocument
    Private Shared WithEvents PDlg As New PrintDialog
    Public Shared SW As New SetupWorkerCls

#Region "Поиск информации в реестре"
    ''' <summary>
    '''     ФУНКЦИЯ ПОЛУЧЕНИЯ ПУТИ К БАЗЕ ДАННЫХ SQL
    ''' </summary>
    ''' <returns>Полный путь к базе данных SQL</returns>
    ''' <remarks>
    '''     УПРАВЛЯЮЩАЯ ИНФОРМАЦИЯ
    ''' </remarks>
    Public Shared Function GetSQLDataPath() As String
        ' The install path is the fallback result. It is returned unchanged when no instance entry
        ' with a Setup key matches, or when any error is caught.
        Dim SQLDataPath As String = MyInfo.MyInstallPath
        Try
            Dim srKey As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey _
                                ("SOFTWARE\Microsoft\Microsoft SQL Server", False)
            If srKey IsNot Nothing Then

                ' Each subkey whose name fits the Like pattern "MSSQL.*" (for example "MSSQL.1")
                ' is an instance entry. Its default value holds the instance name, which is
                ' compared here without regard to case.
                For Each tmpItem As String In srKey.GetSubKeyNames
                    If tmpItem Like "MSSQL.*" Then
                        Dim tmpSqlKey As RegistryKey = srKey.OpenSubKey(tmpItem)
                        ' GetValue("") reads the key's default value. If an entry has none,
                        ' ToString on Nothing throws, and the catch below reports it and keeps the
                        ' fallback path.
                        If tmpSqlKey.GetValue("").ToString.ToLower = MyInfo.MyInstance.ToLower Then
                            Dim tmpSetupKey As RegistryKey = tmpSqlKey.OpenSubKey("Setup")
                            If Not IsNothing(tmpSetupKey) Then
                                ' For example, a SQLDataRoot of "D:\SQL\MSSQL.1\MSSQL" gives
                                ' "D:\SQL\MSSQL.1\MSSQL\Data". Both opened keys are closed before
                                ' the loop exits.
                                SQLDataPath = tmpSetupKey.GetValue("SQLDataRoot") & "\Data"
                                tmpSetupKey.Close()
                                tmpSqlKey.Close()
                                Exit For
                            End If
                        End If
                        tmpSqlKey.Close()
                    End If
                Next
                srKey.Close()
            Else
                ' A missing root key is turned into an exception, so it goes through the same
                ' dump-and-message path as registry read errors.
                Throw New Exception(GlobalizationClass.GetResourceValue("RegistryAccessErrorMessageText"))
            End If
        Catch ex As Exception
            ' The dump is written before the message box, so its path is already stored in MyInfo
            ' when the user sees the error.
            WriteDump(ex)
            MessageBox.Show((GlobalizationClass.GetResourceValue("ErrorMessageText") + ex.Message), GlobalizationClass.GetResourceValue("frmHeaderText"), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return SQLDataPath
    End Function

    ''' <summary>
    ''' Ищет ключ в реестре для заданного экземпляра SQL Server
    ''' </summary>
    ''' <returns>Ключ реестра для заданного ключа SQL Server или null если он не найден</returns>
    Public Shared Function GetSQLKey() As RegistryKey
        Try
            Dim srKey As RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey _
                                ("SOFTWARE\Microsoft\Microsoft SQL Server", False)
            If srKey IsNot Nothing Then

                For Each tmpItem As String In srKey.GetSubKeyNames
                    If tmpItem Like "MSSQL.*" Then
                        Dim tmpSqlKey As RegistryKey = srKey.OpenSubKey(tmpItem)
                        ' This compares the default value directly with MyInfo.MyInstance, with no
                        ' lowercasing, unlike GetSQLDataPath.
                        If tmpSqlKey.GetValue("") = MyInfo.MyInstance Then
                            Dim tmpSetupKey As RegistryKey = tmpSqlKey.OpenSubKey("MSSQLServer")
                            If Not IsNothing(tmpSetupKey) Then
                                ' An instance key is returned only if it has an MSSQLServer subkey
                                ' and at least three subkeys in all. The returned key stays open,
                                ' and the caller must close it.
                                If tmpSqlKey.GetSubKeyNames.Length() >= 3 Then
                                    tmpSetupKey.Close()
                                    srKey.Close()
                                    Return tmpSqlKey
                                End If
                            End If
                        End If
                        tmpSqlKey.Close()
                    End If
                Next
                srKey.Close()
            Else
                Throw New Exception(GlobalizationClass.GetResourceValue("RegistryAccessErrorMessageText"))
            End If
        Catch ex As Exception
            WriteDump(ex)
            MessageBox.Show((GlobalizationClass.GetResourceValue("ErrorMessageText") + ex.Message), GlobalizationClass.GetResourceValue("frmHeaderText"), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Nothing means no instance entry qualified, or an error was already dumped and shown.
        Return Nothing
    End Function
#End Region

    ''' <summary>
    ''' Печатает текст лицензионного соглашения на принтер
    ''' </summary>
    Public Shared Sub Print()
        ' The document name comes from resources. The page content is produced by PDoc_PrintPage,
        ' which runs once per page after PDoc.Print.
        PDoc.DocumentName = GlobalizationClass.GetResourceValue("LicencePrintPageHeader")
        PDlg.Document = PDoc

        ' Linking PDlg.Document first means the printer the user picks applies to PDoc. Nothing
        ' prints if the dialog is cancelled.
        If PDlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PDoc.Print()
        End If
    End Sub

    ''' <summary>
    ''' Проверка наличия свободного места на диске для установочных файлов
    ''' </summary>
    ''' <returns>Возвращает true если есть достаточное количество места для установки дистрибутива</returns>
    Public Shared Function CheckFreeSpace(ByVal DriveName As String, ByVal size As Object) As Boolean
        ' DriveName is a root such as "C:\", as DriveInfo.Name gives it. If no drive matches, the
        ' loop ends and the function returns False without setting an error.
        For Each tmpDrive As System.IO.DriveInfo In My.Computer.FileSystem.Drives
            ' DriveName is used as a Like pattern, so wildcard characters in it would match
            ' several drives. The first matching drive decides the result.
            If tmpDrive.Name Like DriveName Then
                If tmpDrive.IsReady Then
                    ' size is an Object and is compared late-bound with the free space in bytes. A
                    ' successful check does not clear an error already set on
                    ' PlacementFrm.TextBox1.
                    If tmpDrive.AvailableFreeSpace < size Then
                        PlacementFrm.ErrorProvider1.SetError(PlacementFrm.TextBox1, GlobalizationClass.GetResourceValue("WarningMessage1"))
                        Return False
                    Else
                        Return True
                    End If
                Else
                    ' A drive that is not ready, such as an empty removable drive, is reported
                    ' with a separate warning and counts as not enough space.
                    PlacementFrm.ErrorProvider1.SetError(PlacementFrm.TextBox1, GlobalizationClass.GetResourceValue("WarningMessage2"))
                    Return False
                End If
            End If
        Next
    End Function

    Private Shared Sub PDoc_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PDoc.PrintPage
        ' Static, so m keeps the character offset into the license text between the page calls of
        ' one print job. It is reset to 0 after the last page so that the next job starts from the
        ' beginning.
        Static m As Integer
        Dim chars As Integer, lines As Integer, linesFilled As Integer
        Dim f As New Font("Microsoft Sans Serif", 12)
        Dim height, width, leftMargin, topMargin As Integer

        With PDoc.DefaultPageSettings
            ' The printable area is the paper size minus the margins, in the hundredths of an inch
            ' used by PageSettings.
            height = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            width = .PaperSize.Width - .Margins.Left - .Margins.Right

            leftMargin = .Margins.Left
            topMargin = .Margins.Top
        End With

        ' PaperSize is given in portrait order, so in landscape the height and width are swapped.
        If PDoc.DefaultPageSettings.Landscape Then
            Dim res As Integer = height
            height = width
            width = res
        End If

        lines = CInt(height / f.Height)

        Dim Area As New RectangleF(leftMargin, topMargin, _
                                          width, height)

        ' LineLimit makes MeasureString count only the characters of lines that fit completely. So
        ' chars matches exactly what DrawString puts on this page.
        Dim fmt As New StringFormat(StringFormatFlags.LineLimit)
        ' Mid is 1-based, so m + 1 starts at the first character not yet printed.
        e.Graphics.MeasureString(Mid(My.Forms.LicenseFrm.tbLicense.Text, m + 1), f, New SizeF(width, height),
                         fmt, chars, linesFilled)

        e.Graphics.DrawString(Mid(My.Forms.LicenseFrm.tbLicense.Text, m + 1), f, Brushes.Black,
                      Area, fmt)

        ' Example: a 5000-character text with 1800 characters fitting on page one gives m = 1800
        ' and HasMorePages = True. Page two then starts at character 1801.
        m += chars

        If m < My.Forms.LicenseFrm.tbLicense.Text.Length Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            m = 0
        End If
        ' The font and format are created on every page, so they are disposed on every page as
        ' well.
        fmt.Dispose()
        f.Dispose()
    End Sub

#Region "ФУНКЦИИ РАБОТЫ С ФАЙЛАМИ"

    ''' <summary>
    ''' ПРОЦЕДУРА ОБРАБОТКИ СОБЫТИЯ ЗАКРЫТИЕ ФОРМЫ ПРИЛОЖЕНИЯ
    ''' </summary>
    ''' <param name="sender">объект источник события</param>
    ''' <param name="e">аргументы события</param>
    ''' <remarks>
    ''' УПРАВЛЯЮЩАЯ ИНФОРМАЦИЯ
    ''' </remarks>
    Public Shared Sub ClosingMethod(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        ' Shared FormClosing handler. No is the default button, so pressing Enter keeps the form
        ' open.
        Dim Msgbox_Result As DialogResult
        Msgbox_Result = MessageBox.Show(GlobalizationClass.GetResourceValue("ExitConfirmationMessageText"), GlobalizationClass.GetResourceValue("frmHeaderText"), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        Select Case Msgbox_Result
            ' End terminates the whole process at once, without raising further closing events on
            ' other forms.
            Case DialogResult.Yes
                End
            Case DialogResult.No
                ' Cancelling the event keeps the form, and the setup, running.
                e.Cancel = True
        End Select
    End Sub

    ''' <summary>
    '''     ПРОЦЕДУРА ПУБЛИКАЦИИ ДАМПА ОШИБКИ
    ''' </summary>
    ''' <param name="ex">объект исключения</param>
    Public Shared Sub WriteDump(ByVal ex As System.Exception)
        Try
            Dim TempPath As String = My.Computer.FileSystem.SpecialDirectories.Temp
            ' The file name carries a timestamp down to the second. Because FileMode.Create
            ' overwrites, two dumps in the same second keep only the later one.
            Dim DumpFilePath As String = String.Format("{0}\bbdump_{1}.txt", TempPath, Format(Now, "yyyyMMddHHmmss"))

            ' The format string puts a space between digit groups. Trim removes the leading spaces
            ' left by placeholders that are not used.
            Dim Msg1 As String = "Информация о системе: " & vbCrLf & _
                                  "Название операционной системы: " & My.Computer.Info.OSFullName & vbCrLf & _
                                  "Версия операционной системы: " & My.Computer.Info.OSVersion & vbCrLf & _
                                  "Установленный язык по умолчанию: " & My.Computer.Info.InstalledUICulture.DisplayName & vbCrLf & _
                                  "Общее количество физической ОЗУ: " & Format(My.Computer.Info.TotalPhysicalMemory, "# ### ### ### ### ###").Trim & vbCrLf & _
                                  "Общее количество виртуальной памяти: " & Format(My.Computer.Info.TotalVirtualMemory, "# ### ### ### ### ###").Trim & vbCrLf & _
                                  "Доступно физической ОЗУ: " & Format(My.Computer.Info.AvailablePhysicalMemory, "# ### ### ### ### ###").Trim & vbCrLf & _
                                  "Доступно виртуальной памяти: " & Format(My.Computer.Info.AvailableVirtualMemory, "# ### ### ### ### ###").Trim & vbCrLf

            ' The product version is read from a fixed executable in the application directory. If
            ' that file cannot be read, the outer catch treats it as a critical error.
            Dim Msg2 As String = "Информация о приложении: " & vbCrLf & _
                                  "Каталог запуска: " & My.Application.Info.DirectoryPath & vbCrLf & _
                                  "Имя сборки: " & My.Application.Info.AssemblyName & vbCrLf & _
                                  "Версия сборки: " & FileVersionInfo.GetVersionInfo(IO.Path.Combine(My.Application.Info.DirectoryPath, "calvevan.exe")).ProductVersion & vbCrLf

            Dim Msg4 As String = "Пользователь является администратором:" & _
                                  My.User.IsInRole(BuiltInRole.Administrator) & vbCrLf & _
                                  "Тип использованной аутентификации:" & _
                                  My.User.CurrentPrincipal.Identity.AuthenticationType & vbCrLf

            Dim Msg3 As String = "Информация об ошибке: " & vbCrLf & _
                                  "Текст исключения: " & ex.Message & vbCrLf & _
                                  "Источник: " & ex.Source & vbCrLf & _
                                  "Стэк на момент ошибки: " & ex.StackTrace.ToString & vbCrLf & _
                                  "Информация о текущем методе/процедуре: " & ex.TargetSite.Name & vbCrLf

            ' The sections are written in the order system, application, user rights, then error
            ' details.
            Dim Message As String = String.Format("Файл дампа bb install." & vbCrLf & vbCrLf & _
                                                  "{0}" & vbCrLf & _
                                                  "{1}" & vbCrLf & vbCrLf & _
                                                  "{2}" & vbCrLf & _
                                                  "{3}", Msg1, Msg2, Msg4, Msg3)

            Using DumpFile As IO.FileStream = New IO.FileStream(DumpFilePath, IO.FileMode.Create, IO.FileAccess.Write, IO.FileShare.Read)
                ' Code page 1251 is used so that the Cyrillic labels above are stored in a
                ' single-byte Windows encoding.
                Using SW As IO.StreamWriter = New IO.StreamWriter(DumpFile, System.Text.Encoding.GetEncoding(1251))
                    SW.WriteLine(Message)
                    SW.Flush()
                    SW.Close()
                    DumpFile.Close()
                End Using
            End Using
            ' The dump path and message are recorded in MyInfo only after the file has been
            ' written successfully.
            MyInfo.AddErrDump = DumpFilePath
            MyInfo.AddErrMsg = ex.Message
        Catch exw As Exception
            ' Failing to write a dump is treated as fatal. After the message, End terminates the
            ' program.
            MessageBox.Show((GlobalizationClass.GetResourceValue("CriticalErrorWhileWritingDumpMessageText") + exw.Message), GlobalizationClass.GetResourceValue("frmHeaderText"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            End 'Критическая ошибка - если не можем записать дамп - выходим из программы
        End Try
    End Sub


    ''' <summary>
    ''' Получение бинарных данных файла лицензии
    ''' </summary>
    ''' <param name="LicenseFile">Абсолютный путь к файлу лицензии</param>
    Public Shared Sub GetLicenseData(ByVal LicenseFile As String)

        Try
            ' The whole file is read into MyInfo.LicenseBinaryData. CInt limits this to files
            ' under 2 GB. The reader's encoding has no effect on ReadBytes.
            Using objFileStream As New IO.FileStream(LicenseFile, IO.FileMode.Open, IO.FileAccess.Read)
                Using objBinaryReader As New IO.BinaryReader(objFileStream, System.Text.Encoding.GetEncoding(1251))
                    MyInfo.LicenseBinaryData = objBinaryReader.ReadBytes(CInt(objFileStream.Length))
                    objBinaryReader.Close()
                End Using
                objFileStream.Close()
            End Using
        Catch exept As Exception
            ' On failure LicenseBinaryData keeps its previous value, and unlike most error paths
            ' here no dump is written.
            MessageBox.Show((GlobalizationClass.GetResourceValue("ErrorWhileReadingLicenseFileMessageText") + exept.Message), GlobalizationClass.GetResourceValue(""), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' ФУНКЦИЯ ФОРМИРОВАНИЯ HEX-ТИПа ИЗ БИНАРНЫХ ДАННЫХ ФАЙЛА ЛИЦЕНЗИИ
    ''' </summary>
    ''' <param name="binary">вх.параметр - мамссив бинарных данных</param>
    ''' <returns>hex-строка данных файла лицензии</returns>
    ''' <remarks>
    ''' УПРАВЛЯЮЩАЯ ИНФОРМАЦИЯ
    ''' </remarks>
    Public Shared Function BinaryToHex(ByVal Binary As Array) As String
        Dim HexString As String
        ' The result is built by appending to the function name. An empty array gives "".
        BinaryToHex = ""
        For Each currItem As Byte In Binary
            ' Hex gives uppercase digits without padding, so single digits get a leading zero. For
            ' example, the bytes 10 and 255 give "0A" and "FF", so the result is "0AFF".
            HexString = Hex(currItem)
            If Len(HexString) = 1 Then
                HexString = "0" + HexString
            End If
            BinaryToHex += HexString
        Next
    End Function

    ''' <summary>
    ''' ФУНКЦИЯ СОЗДАНИЯ ФАЙЛА КОМАНДНОГО СКРИПТА
    ''' </summary>
    ''' <remarks>
    ''' УПРАВЛЯЮЩАЯ ИНФОРМАЦИЯ
    ''' </remarks>
    Public Shared Function CreateCmdFile(ByVal FileName As String) As Boolean
        Try
            ' The script goes to the temp folder under FileName and replaces any existing file
            ' with that name.
            Using CmdFile As New IO.FileStream(String.Format("{0}\{1}", My.Computer.FileSystem.SpecialDirectories.Temp, FileName), IO.FileMode.Create, IO.FileAccess.Write)
                Using CmdStream As New IO.StreamWriter(CmdFile, System.Text.Encoding.GetEncoding(1251))
                    With CmdStream
                        .WriteLine("@echo off")
                        .WriteLine("rem Sample Software Co. cleanup command script. Copyright by Ivan I. Ivanov, 2007.")
                        ' The loop polls tasklist for this assembly's name. FIND sets ERRORLEVEL 1
                        ' when the name is absent, which jumps to PURGE. Otherwise it checks again
                        ' with no delay between checks.
                        .WriteLine(":WAIT")
                        .WriteLine(String.Format("tasklist|FIND ""{0}"" >nul", My.Application.Info.AssemblyName))
                        .WriteLine("IF ERRORLEVEL 1 GOTO PURGE")
                        .WriteLine("IF NOT ERRORLEVEL 1 GOTO WAIT ")
                        .WriteLine(":PURGE")
                        ' The first script argument is removed quietly and recursively, together
                        ' with everything under it.
                        .WriteLine("RD /Q /S %1")
                        ' The script deletes itself by its bare name. This relies on StartProcess
                        ' setting the working directory to the temp folder.
                        .WriteLine(String.Format("del /q /f {0}", FileName))
                        .Flush()
                        .Close()
                    End With
                End Using
                CmdFile.Close()
            End Using
            Return True
        Catch exept As Exception
            ' Any write error is dumped and reported to the caller as False.
            WriteDump(exept)
            Return False
        End Try


    End Function

    ''' <summary>
    ''' ПРОЦЕДУРА ЗАПУСКА ПРОЦЕССА
    ''' </summary>
    ''' <remarks>
    ''' УПРАВЛЯЮЩАЯ ИНФОРМАЦИЯ
    ''' </remarks>
    Public Shared Function StartProcess(ByVal Arg As String, ByVal FileName As String) As Boolean
        Try
            Dim StartInfo As New ProcessStartInfo
            With StartInfo
                ' The argument is wrapped in quotes so that a path with spaces reaches the script
                ' as the single argument %1.
                .Arguments = String.Format("""{0}""", Arg)
                .FileName = String.Format("{0}\{1}", My.Computer.FileSystem.SpecialDirectories.Temp, FileName)
                ' The temp folder is the working directory, because the cleanup script deletes
                ' itself by a relative name.
                .WorkingDirectory = My.Computer.FileSystem.SpecialDirectories.Temp
                .WindowStyle = ProcessWindowStyle.Hidden
            End With
            ' The process runs hidden and is not waited for. Only a failure to start it is dumped
            ' and returns False.
            Process.Start(StartInfo)
            Return True
        Catch ex As Exception
            WriteDump(ex)
            Return False
        End Try
    End Function

#End Region

#Region "ОБРАБОТКА СОБЫТИЙ УПРАВЛЕНИЯ"

#Region "обработка событий мыши"

    ''' <summary>
    '''     ПРОЦЕДУРА ОБРАБОТКИ СОБЫТИЯ НАВЕДЕНИЕ МЫШИ
    ''' </summary>
    ''' <param name="sender">объект источник события</param>
    ''' <param name="e">аргументы события</param>
    ''' <remarks>
    ''' УПРАВЛЯЮЩАЯ ИНФОРМАЦИЯ
    ''' </remarks>
    Public Shared Sub MouseMoveHandler(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' sender is late-bound, so this works for any control with an Image property. The hover
        ' picture is looked up in resources by name.
        sender.Image = My.Resources.ResourceManager.GetObject("button_nextbackquit_over")
    End Sub


    ''' <summary>
    '''     ПРОЦЕДУРА ОБРАБОТКИ СОБЫТИЯ ПОКИДАНИЕ МЫШЬЮ ОБЛАСТИ ОТОБРАЖЕНИЯ
    ''' </summary>
    ''' <param name="sender">объект источник события</param>
    ''' <param name="e">аргументы события</param>
    ''' <remarks>
    ''' УПРАВЛЯЮЩАЯ ИНФОРМАЦИЯ
    ''' </remarks>
    Public Shared Sub MouseLeaveHandler(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Restores the normal button picture when the pointer leaves.
        sender.Image = My.Resources.ResourceManager.GetObject("button_nextbackquit_basic")
    End Sub

#End Region

#Region "Чекбоксы и переключатели"

    Public Shared Sub CheckBoxCheckedChangedMethod(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Keeps the custom checkbox picture in step with the Checked state after every change.
        If sender.Checked Then
            sender.Image = My.Resources.checkbox_checked
        Else
            sender.Image = My.Resources.checkbox_empty
        End If
    End Sub

    Public Shared Sub CheckBoxMouseMoveMethod(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' The hover picture is shown only for unchecked boxes, so a checked box keeps its checked
        ' picture.
        If sender.checked = False Then
            sender.image = My.Resources.checkbox_over
        End If
    End Sub

    Public Shared Sub CheckBoxMouseLeaveMethod(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Leaving an unchecked box restores the empty picture. A checked box is left as it is.
        If Not sender.checked Then
            sender.image = My.Resources.checkbox_empty
        End If
    End Sub

    Public Shared Sub RBMouseMoveMethod(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Radio buttons show the hover picture whatever their state. Leaving puts back the picture
        ' for the current state.
        sender.image = My.Resources.radio_over
    End Sub


    Public Shared Sub RBMouseLeaveMethod(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If sender.checked Then
            sender.Image = My.Resources.radio_checked
        Else
            sender.Image = My.Resources.radio_empty
        End If
    End Sub
#End Region

#End Region

#Region "РЕЕСТР"

    Public Shared Function GetSoftwareInfo(ByVal AppName As String, Optional ByVal UseLike As Boolean = False) As Boolean
        Try
            ' Any exception, such as a missing uninstall key, is swallowed, and the function then
            ' returns its default value, False.
            Return GetSoftwareInfoCommon(AppName, "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall", UseLike)
        Catch exp As Exception
            'Escape
        End Try
    End Function

    Public Shared Function GetSoftwareInfo64(ByVal AppName As String, Optional ByVal UseLike As Boolean = False) As Boolean
        Try
            ' Searches the 32-bit registry view of a 64-bit Windows, where 32-bit programs
            ' register their uninstall entries.
            Return GetSoftwareInfoCommon(AppName, "SOFTWARE\Wow6432Node\Microsoft\Windows\CurrentVersion\Uninstall", UseLike)
        Catch exp As Exception
            'Escape
        End Try
    End Function

    Public Shared Function GetSoftwareInfoWin8(ByVal AppName As String, Optional ByVal UseLike As Boolean = False) As Boolean
        Try
            ' Installer product entries name their product in ProductName, not DisplayName.
            Return GetSoftwareInfoCommon(AppName, "SOFTWARE\Classes\Installer\Products", UseLike, "ProductName")
        Catch exp As Exception
            'Escape
        End Try
    End Function

    Private Shared Function GetSoftwareInfoCommon(ByVal AppName As String, ByVal RegPath As String, Optional ByVal UseLike As Boolean = False, Optional ByVal NameValue As String = "DisplayName") As Boolean
        ' Every subkey of RegPath under HKLM is checked in turn. The first entry whose NameValue
        ' matches ends the search with True. If none matches, control falls off the end and the
        ' function returns the default False.
        Dim UninstallRegKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey(RegPath)
        Dim subkeyArr() As String = UninstallRegKey.GetSubKeyNames()

        For Each key As String In subkeyArr
            If UseLike Then
                ' Appending "" turns a missing name value into an empty string. With UseLike, any
                ' entry containing AppName counts, and the match is case-sensitive.
                If (UninstallRegKey.OpenSubKey(key).GetValue(NameValue) & "").indexof(AppName) > -1 Then
                    Return True
                End If
            Else
                ' Appending "" makes a missing value an empty string. Equality here needs the
                ' whole name to match.
                If UninstallRegKey.OpenSubKey(key).GetValue(NameValue) & "" = AppName Then
                    Return True
                End If
            End If
        Next
    End Function

#End Region

    Public Shared Function Is64Bit() As Boolean
        Try
            ' PROCESSOR_ARCHITECTURE is AMD64 for a 64-bit process on x64 Windows. If the variable
            ' is absent, ToString on Nothing throws, and the catch moves on to the next check.
            If Environment.GetEnvironmentVariable("PROCESSOR_ARCHITECTURE").ToString.ToLower = "amd64" Then
                Return True
            End If
        Catch ex As Exception
            'Escape
        End Try
        Try
            ' PROCESSOR_ARCHITEW6432 is set only for a 32-bit process running under WOW64 on
            ' 64-bit Windows. Any other value, including ARM64, ends in the default False.
            If Environment.GetEnvironmentVariable("PROCESSOR_ARCHITEW6432").ToString.ToLower = "amd64" Then
                Return True
            End If
        Catch ex As Exception
            'Escape
        End Try
    End Function

    ''' <summary>
    ''' Работа с MS SQL
    ''' </summary>
    ''' <returns>Возвращает true если SQL работает в заданном режиме</returns>
    ''' <remarks>Использует значения из Info.MyInstance, Info.MySQLUser, Info.MySQLPass</remarks>
    Public Shared Function TrySQLUser() As Boolean

        Try
            ' Builds a SQL login against master from the MyInfo instance and credentials.
            ' Appending "" turns unset values into empty strings.
            Dim ConnBuilder As New SqlConnectionStringBuilder
            ConnBuilder.DataSource = MyInfo.MyInstance & ""
            ConnBuilder.InitialCatalog = "master"
            ConnBuilder.PersistSecurityInfo = True
            ConnBuilder.UserID = MyInfo.MySQLUser & ""
            ConnBuilder.Password = MyInfo.MySQLPass & ""
            Dim ConnectionString As String = ConnBuilder.ConnectionString
            Using SQLConnect As New SqlConnection(ConnectionString)
                SQLConnect.Open()
                SQLConnect.Close()
                ' Clearing the pools releases the pooled test connection, so no login from the
                ' test stays open on the server.
                SqlConnection.ClearAllPools()
                Return True
            End Using
        Catch ex As Exception
            ' A failed login is shown to the user but not dumped. The function then returns False.
            MessageBox.Show((GlobalizationClass.GetResourceValue("SQLValidationErrorMessageText") + ex.Message), GlobalizationClass.GetResourceValue("frmHeaderText"), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' Можно ли определить путь к файлу базу данных ?
    ''' </summary>
    Public Shared Sub GetDefaultSqlLocation()

        Try
            Dim ConnBuilder As New SqlConnectionStringBuilder
            ConnBuilder.DataSource = MyInfo.MyInstance & ""
            ConnBuilder.InitialCatalog = "master"
            ConnBuilder.PersistSecurityInfo = True
            ConnBuilder.UserID = MyInfo.MySQLUser & ""
            ConnBuilder.Password = MyInfo.MySQLPass & ""
            Dim ConnectionString As String = ConnBuilder.ConnectionString
            Using SQLConnect As New SqlConnection(ConnectionString)
                SQLConnect.Open()
                ' In master, sp_helpfile returns one row per database file. Column index 2 is the
                ' file's physical path, and the loop keeps the first one that is not empty.
                Using SQLCommand As New SqlCommand("exec sys.sp_helpfile", SQLConnect)
                    ' CloseConnection makes closing the reader close the connection as well.
                    Using SQLReader As SqlDataReader = SQLCommand.ExecuteReader(CommandBehavior.CloseConnection)
                        Do While SQLReader.Read()
                            MyInfo.MyDBPath = SQLReader.Item(2)
                            If String.IsNullOrEmpty(MyInfo.MyDBPath) = False Then
                                Exit Do
                            End If
                        Loop
                        ' Removing "master.mdf" (10 characters) leaves the folder with its
                        ' trailing backslash. For example, "C:\SQL\DATA\master.mdf" becomes
                        ' "C:\SQL\DATA\". If the name is absent, IndexOf returns -1 and Remove
                        ' throws into the catch.
                        MyInfo.MyDBPath = MyInfo.MyDBPath.Remove(MyInfo.MyDBPath.IndexOf("master.mdf"), 10)
                    End Using
                End Using
                SQLConnect.Close()
                SqlConnection.ClearAllPools()
                Exit Sub
            End Using
        Catch ex As Exception
            MessageBox.Show((GlobalizationClass.GetResourceValue("SQLValidationErrorMessageText") + ex.Message), GlobalizationClass.GetResourceValue("frmHeaderText"), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Подключаем функции проверки наличия .Net
    ''' </summary>
    ''' <param name="version">Требуемая версия .Net</param>
    ''' <returns>True если требуемая версия .net установлена</returns>
    Public Shared Function DotNetIstalled(ByVal version As String) As Boolean
        Dim result As Boolean = False
        For Each currversion As Version In InstalledDotNetVersions()
            ' This is a substring test on the full version string. For example, "3.5" matches an
            ' installed "3.5.30729.1", and "4.0" matches "4.0.30319". Every version is checked,
            ' with no early exit.
            If currversion.ToString().IndexOf(version) > -1 Then
                result = True
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' Возвращает список всех версий .net
    ''' </summary>
    Public Shared Function InstalledDotNetVersions() As Collection(Of Version)

        Dim result As Collection(Of Version) = New Collection(Of Version)()
        ' Each child of NDP, such as "v3.5" or "v4", is examined itself and through its Client and
        ' Full subkeys, because some versions record their data only in those subkeys.
        Dim ndpKey As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\NET Framework Setup\NDP")

        If ndpKey IsNot Nothing Then

            For Each versionKeyName As String In ndpKey.GetSubKeyNames()
                GetDotNetVersion(ndpKey.OpenSubKey(versionKeyName), versionKeyName, result)
                GetDotNetVersion(ndpKey.OpenSubKey(versionKeyName).OpenSubKey("Client"), versionKeyName, result)
                GetDotNetVersion(ndpKey.OpenSubKey(versionKeyName).OpenSubKey("Full"), versionKeyName, result)
            Next

        End If
        Return result
    End Function

    ''' <summary>
    ''' Получение версии .net
    ''' </summary>
    Private Shared Sub GetDotNetVersion(ByVal parentKey As RegistryKey, ByVal subVersionName As String, ByVal versions As Collection(Of Version))

        If parentKey IsNot Nothing Then

            ' Only keys whose Install value is "1" are counted. Keys without this value are
            ' skipped.
            Dim install As String = System.Convert.ToString(parentKey.GetValue("Install"))

            If install = "1" Then

                Dim currversion As Version
                Dim stringVersion As String = Convert.ToString(parentKey.GetValue("Version"))

                ' When a key has no Version value, the version comes from the subkey name with its
                ' leading "v" removed, so "v2.0.50727" gives "2.0.50727".
                If String.IsNullOrEmpty(stringVersion) Then

                    If subVersionName.StartsWith("v") Then

                        stringVersion = subVersionName.Substring(1)

                    Else

                        stringVersion = subVersionName

                    End If

                End If
                ' A name that is not a version string makes the Version constructor throw, and
                ' nothing in these methods catches it.
                currversion = New Version(stringVersion)

                ' Contains uses Version equality, so the same version reported by both Client and
                ' Full is added only once.
                If Not versions.Contains(currversion) Then

                    versions.Add(currversion)

                End If

            End If

        End If

    End Sub

End Class
