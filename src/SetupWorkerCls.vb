Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Threading

''' <summary>
''' The installation itself. InstallFrm asks IntFunction.SW for a new worker, hands it the form
''' and starts its thread, which reports through the form's delegates and leaves ResultCode 0
''' when everything was installed.
''' </summary>
Public Class SetupWorkerCls
    ''' <summary>
    ''' Set before the thread starts, because every Report, Log and NextStep call reaches the form
    ''' through Invoke on it.
    ''' </summary>
    Public _MainFrm As InstallFrm
    Public _SetupThread As Thread
    ''' <summary>
    ''' Stays -1 until DoSetup ends; 0 only when every step finished, 1 when any step threw.
    ''' </summary>
    Public ResultCode As Integer = -1
    Private FullMode As Boolean
    ''' <summary>
    ''' Counts finished steps; it is sent as the progress bar value and on success ends equal to the
    ''' maximum set at the start of DoSetup.
    ''' </summary>
    Private StepNumber As Integer

    ''' <summary>
    ''' Builds a worker whose thread runs in the given culture, since GetResourceValue reads the
    ''' culture of the calling thread. Full mode is the licence-mode page's choice, read here on the
    ''' wizard's own thread.
    ''' </summary>
    Public Function NewSetupWorker(ByVal Culture As CultureInfo) As SetupWorkerCls
        Dim Worker As New SetupWorkerCls
        Worker.FullMode = FunctionalLimitationsFrm.RBFull.Checked
        ' The thread is created but not started, so the caller can set _MainFrm first.
        Worker._SetupThread = New Thread(AddressOf Worker.DoSetup)
        Worker._SetupThread.CurrentCulture = Culture
        Return Worker
    End Function

    Private Sub DoSetup()
        Try
            ' Empty archive slots are dropped, so the count matches the restores done below.
            Dim Archives As List(Of String) = MyInfo.GetArchiveDBs.Where(Function(name) Not String.IsNullOrEmpty(name)).ToList
            Dim Files As ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(MyInfo.MySrcPath, FileIO.SearchOption.SearchAllSubDirectories)
            ' The maximum equals the number of NextStep calls on success: one for validation, one
            ' per file, one for the operative restore, one per archive, plus the optional licence
            ' and shortcut steps. For example, 10 files, 2 archives, full mode, desktop shortcut
            ' and no group give 2+10+2+1+1+0 = 16.
            _MainFrm.Invoke(_MainFrm.MaxValueDelegate, 2 + Files.Count + Archives.Count + _
                            If(FullMode, 1, 0) + If(MyInfo.ShortcutOnDesktop, 1, 0) + If(MyInfo.NeedProgramGroup, 1, 0))

            Report(GetResourceValue("Action1Text"))
            ' The licence is required only in full mode. A failed check throws before anything is
            ' copied, so nothing is written to the install folder.
            Dim Needed As New List(Of SetupInfo.PropEnum) From {SetupInfo.PropEnum.InstPath, SetupInfo.PropEnum.SqlLogin, _
                SetupInfo.PropEnum.SqlPassword, SetupInfo.PropEnum.OperativeDBName, SetupInfo.PropEnum.Instance}
            If FullMode Then Needed.Add(SetupInfo.PropEnum.License)
            For Each Prop As SetupInfo.PropEnum In Needed
                If Not MyInfo.Validate(Prop) Then Throw New Exception(String.Format(GetResourceValue("Action2ErrorText"), Prop))
            Next
            NextStep()

            Report(GetResourceValue("Action2Text"))
            ' MySrcPath should end with a separator so RelName starts without one. A leading
            ' separator would make Path.Combine drop MyInstallPath. For example, root
            ' "C:\dist\Bin\" and file "C:\dist\Bin\Help.chm" give "Help.chm".
            Dim SrcRoot As String = IO.Path.GetFullPath(MyInfo.MySrcPath)
            For Each SrcFile As String In Files
                Dim RelName As String = IO.Path.GetFullPath(SrcFile).Substring(SrcRoot.Length)
                Dim DstFile As String = IO.Path.Combine(MyInfo.MyInstallPath, RelName)
                ' Creates every missing folder in the chain and does nothing if it exists.
                IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(DstFile))
                IO.File.Copy(SrcFile, DstFile, True)
                Log(String.Format(GetResourceValue("FileText"), RelName))
                NextStep()
            Next
            Log(String.Format(GetResourceValue("UnpackedFilesText"), Files.Count))

            ' Connected to master, so no connection holds the databases being restored; one
            ' connection serves all restores.
            Using SQLConnect As New SqlConnection(GetConnectionString("master"))
                SQLConnect.Open()
                ' The operative database is restored first; if it fails, no archive is tried.
                RestoreDatabase(SQLConnect, MyInfo.OperativeDB, "operative")
                For Each ArchiveDB As String In Archives
                    RestoreDatabase(SQLConnect, ArchiveDB, "archive")
                Next
            End Using

            If FullMode Then
                Report(GetResourceValue("Action4Text"))
                ' A second connection whose catalog is the restored operative database, so
                ' dbo.License resolves there.
                Using SQLConnect As New SqlConnection(GetConnectionString(MyInfo.OperativeDB))
                    SQLConnect.Open()
                    Using SQLCommand As New SqlCommand("INSERT INTO dbo.License (LicenseData) VALUES (@LicenseData)", SQLConnect)
                        SQLCommand.Parameters.AddWithValue("@LicenseData", MyInfo.LicenseBinaryData)
                        SQLCommand.ExecuteNonQuery()
                    End Using
                End Using
                NextStep()
            End If
            ' Closes the pooled connections this process still holds, so the new databases are not
            ' left in use after setup.
            SqlConnection.ClearAllPools()

            ' Replace collapses the double backslash that appears when MyInstallPath ends with
            ' one: "C:\App\" gives "C:\App\Edocs.exe".
            Dim ProgramFile As String = String.Format("{0}\{1}", MyInfo.MyInstallPath, "Edocs.exe").Replace("\\", "\")
            If MyInfo.ShortcutOnDesktop Then
                Report(GetResourceValue("Action5Text"))
                CreateShortcut(My.Computer.FileSystem.SpecialDirectories.Desktop, 1, ProgramFile)
                NextStep()
            End If
            If MyInfo.NeedProgramGroup Then
                Report(GetResourceValue("Action6Text"))
                ' The group folder name comes from resources in the thread's culture.
                Dim GroupPath As String = String.Format("{0}\{1}", My.Computer.FileSystem.SpecialDirectories.Programs, GetResourceValue("GroupNameText"))
                IO.Directory.CreateDirectory(GroupPath)
                CreateShortcut(GroupPath, 1, ProgramFile)
                CreateShortcut(GroupPath, 2, String.Format("{0}\{1}", MyInfo.MyInstallPath, "Help.chm").Replace("\\", "\"))
                NextStep()
            End If

            Report(GetResourceValue("FinishedText"))
            ' Reached only when no step threw; an exception skips the remaining steps and leaves
            ' finished ones in place.
            ResultCode = 0
        Catch ex As Exception
            WriteDump(ex)
            ' ResultCode 1 tells the form that setup failed.
            ResultCode = 1
        End Try
    End Sub

    ''' <summary>
    ''' Restores one database from a backup that came with Bin\ (operative.bak or archive.bak, with
    ''' the logical files "operative" and "operative_log" or "archive" and "archive_log"), putting its
    ''' files in the server's data folder under the database's own name.
    ''' </summary>
    Private Sub RestoreDatabase(ByVal SQLConnect As SqlConnection, ByVal DBName As String, ByVal BackupName As String)
        Report(String.Format(GetResourceValue("Action3Text"), DBName))
        ' RESTORE accepts variables for the database name and paths. MOVE places the logical files
        ' under new names, and REPLACE overwrites a database of the same name.
        Using SQLCommand As New SqlCommand("RESTORE DATABASE @DBName FROM DISK = @BackupFile WITH MOVE @DataName TO @DataFile, MOVE @LogName TO @LogFile, REPLACE", SQLConnect)
            ' 0 removes the time limit, since a restore can outlast the default timeout.
            SQLCommand.CommandTimeout = 0
            With SQLCommand.Parameters
                .AddWithValue("@DBName", DBName)
                ' The .bak file is read from the install folder, so restores must run after the
                ' copy loop.
                .AddWithValue("@BackupFile", String.Format("{0}\{1}.bak", MyInfo.MyInstallPath, BackupName).Replace("\\", "\"))
                .AddWithValue("@DataName", BackupName)
                ' MyDBPath is joined directly and must end with a separator: "D:\Data\" and
                ' "arch1" give "D:\Data\arch1.mdf" and "D:\Data\arch1_log.ldf".
                .AddWithValue("@DataFile", MyInfo.MyDBPath & DBName & ".mdf")
                .AddWithValue("@LogName", BackupName & "_log")
                .AddWithValue("@LogFile", MyInfo.MyDBPath & DBName & "_log.ldf")
            End With
            SQLCommand.ExecuteNonQuery()
        End Using
        NextStep()
    End Sub

    Private Sub CreateShortcut(ByVal Folder As String, ByVal Number As Integer, ByVal Target As String)
        ' A late-bound COM call. The number picks the matching ShortCutName and ShortcutTooltip
        ' resource keys, and ".lnk" is appended to the name.
        Dim Shortcut As Object = CreateObject("WScript.Shell").CreateShortcut(String.Format("{0}\{1}.lnk", Folder, GetResourceValue("ShortCutName" & Number & "Text")))
        Shortcut.TargetPath = Target
        Shortcut.WorkingDirectory = MyInfo.MyInstallPath
        Shortcut.Description = GetResourceValue("ShortcutTooltip" & Number & "Text")
        Shortcut.Save()
        Log(Shortcut.FullName)
    End Sub

    Private Function GetConnectionString(ByVal Database As String) As String
        Dim ConnBuilder As New SqlConnectionStringBuilder
        ' Appending "" turns Nothing into an empty string, which the builder accepts where Nothing
        ' would throw.
        ConnBuilder.DataSource = MyInfo.MyInstance & ""
        ' "master" for the restores, the operative database for the licence insert.
        ConnBuilder.InitialCatalog = Database
        ConnBuilder.UserID = MyInfo.MySQLUser & ""
        ConnBuilder.Password = MyInfo.MySQLPass & ""
        Return ConnBuilder.ConnectionString
    End Function

    ''' <summary>
    ''' Shows the text as the current action and adds it to the log.
    ''' </summary>
    Private Sub Report(ByVal Text As String)
        ' Invoke runs the delegate on the form's thread and waits for it, so updates arrive in
        ' order.
        _MainFrm.Invoke(_MainFrm.CurrentActionDelegate, Text)
        Log(Text)
    End Sub

    Private Sub Log(ByVal Text As String)
        _MainFrm.Invoke(_MainFrm.LogEventDelegate, Text)
    End Sub

    Private Sub NextStep()
        StepNumber += 1
        _MainFrm.Invoke(_MainFrm.ProgressBarDelegate, StepNumber)
    End Sub
End Class
