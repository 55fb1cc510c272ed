''' <summary>
''' Holds the values an installation gathers: paths, SQL Server host, instance, login and data path,
''' operative and archive database names, license bytes and shortcut and autorun flags. It also
''' collects error messages and dump file names without duplicates. The constructor fills the
''' archive list with fourteen Nothing slots. The default indexer overwrites these by position, and
''' GetArchiveDBsCount counts the ones that are not Nothing. Validate only reports whether a chosen
''' field is Nothing, so an empty string passes.
''' </summary>
Public Class SetupInfo
    ''' <summary>
    ''' Evaluated from the working directory when the object is created, so a later directory change
    ''' does not alter it.
    ''' </summary>
    Private SrcPath As String = CurDir() + "\Bin\"
    Private InstallPath As String = "C:\bbworkspace"
    Private SQLHostName As String = Nothing
    Private SQLInstance As String = Nothing
    Private SQLUser As String = "sa"
    Private SQLPass As String = Nothing
    Private ODBName As String = "operative"
    Private ArcDBNames As New List(Of String)
    Private LicenseData As Byte()
    Private CreateShortcutOnDesktop As Boolean = True
    Private CreateProgramGrup As Boolean = True
    Private UseAutorun As Boolean = False
    Private DumpFiles As New List(Of String)
    Private ErrMsg As New List(Of String)
    Private ExpressMode As Boolean = False
    Private SQLDataPath As String = ""


    Public Enum PropEnum
        InstPath = 1
        SqlLogin = 2
        SqlPassword = 3
        OperativeDBName = 4
        License = 5
        Instance = 6
    End Enum
    Public Sub New()
        ' Pre-sizing lets the indexer assign by position; on an empty list, setting index 0 would
        ' throw ArgumentOutOfRangeException.
        For index = 0 To 13
            ArcDBNames.Add(Nothing)
        Next

    End Sub
    Public Property IsExpressMode() As Boolean
        Get
            Return ExpressMode
        End Get
        Set(ByVal value As Boolean)
            ExpressMode = value
        End Set
    End Property
    ''' <summary>
    ''' The setter casts to Byte(), so an array of another element type throws InvalidCastException;
    ''' Nothing is accepted and makes Validate(License) return False.
    ''' </summary>
    Public Property LicenseBinaryData() As Array
        Get
            Return LicenseData
        End Get
        Set(ByVal Dump As Array)
            LicenseData = CType(Dump, Byte())
        End Set
    End Property
    Public WriteOnly Property AddErrDump() As String
        Set(ByVal Value As String)
            ' Duplicates are ignored: adding the same name twice keeps one entry, in
            ' first-insertion order.
            If DumpFiles.IndexOf(Value) = -1 Then
                DumpFiles.Add(Value)
            End If
        End Set
    End Property
    Public ReadOnly Property GetErrDump() As List(Of String)
        Get
            ' Returns the live list, so changes made through it skip the duplicate check.
            Return DumpFiles
        End Get
    End Property
    Public WriteOnly Property AddErrMsg() As String
        Set(ByVal AddMsg As String)
            ' Comparison is case-sensitive, so a message differing only in letter case is stored
            ' again.
            If ErrMsg.IndexOf(AddMsg) = -1 Then
                ErrMsg.Add(AddMsg)
            End If
        End Set
    End Property
    Public ReadOnly Property GetErrMsg() As List(Of String)
        Get
            Return ErrMsg
        End Get
    End Property
    Public Property ShortcutOnDesktop() As Boolean
        Get
            Return CreateShortcutOnDesktop
        End Get
        Set(ByVal ShortcutFlag As Boolean)
            CreateShortcutOnDesktop = ShortcutFlag
        End Set
    End Property
    Public Property NeedProgramGroup() As Boolean
        Get
            Return CreateProgramGrup
        End Get
        Set(ByVal GrupFlag As Boolean)
            CreateProgramGrup = GrupFlag
        End Set
    End Property
    Public Property AutorunNeeded() As Boolean
        Get
            Return UseAutorun
        End Get
        Set(ByVal AutorunFlag As Boolean)
            UseAutorun = AutorunFlag
        End Set
    End Property

    Public Property MySrcPath() As String
        Get
            Return SrcPath
        End Get
        Set(ByVal Value As String)
            SrcPath = Value
        End Set
    End Property
    Public Property MyDBPath() As String
        Get
            Return SQLDataPath
        End Get
        Set(ByVal Value As String)
            SQLDataPath = Value
        End Set
    End Property
    Public Property MyInstallPath() As String
        Get
            Return InstallPath
        End Get
        Set(ByVal Value As String)
            InstallPath = Value
        End Set
    End Property
    Public Property MyInstance() As String
        Get
            Return SQLInstance
        End Get
        Set(ByVal Value As String)
            SQLInstance = Value
        End Set
    End Property
    Public Property MySQLHostName() As String
        Get
            Return SQLHostName
        End Get
        Set(ByVal Value As String)
            SQLHostName = Value
        End Set
    End Property
    Public Property MySQLUser() As String
        Get
            Return SQLUser
        End Get
        Set(ByVal Value As String)
            SQLUser = Value
        End Set
    End Property
    Public Property MySQLPass() As String
        Get
            Return SQLPass
        End Get
        Set(ByVal Value As String)
            SQLPass = Value
        End Set
    End Property
    Public Property OperativeDB() As String
        Get
            Return ODBName
        End Get
        Set(ByVal Value As String)
            ODBName = Value
        End Set
    End Property
    Public ReadOnly Property GetArchiveDBs() As List(Of String)
        Get
            ' Returned by reference; GetArchiveDBsCount and the indexer rely on it keeping at
            ' least fourteen entries.
            Return ArcDBNames
        End Get
    End Property
    Public ReadOnly Property GetArchiveDBsCount() As Integer
        Get
            Dim NotNothingItemCount As Integer = 0
            ' Scans exactly indices 0 to 13; for example, with slots 0 and 3 set and the rest
            ' Nothing the count is 2. An empty string counts as set.
            For index = 0 To 13
                If ArcDBNames.Item(index) IsNot Nothing Then
                    NotNothingItemCount += 1
                End If
            Next
            Return NotNothingItemCount
        End Get
    End Property
    Default Public WriteOnly Property SetArchiveDBsbyValue(ByVal Index As Integer) As String
        Set(ByVal value As String)
            ' Index must be 0 to 13, or List throws ArgumentOutOfRangeException. Assigning Nothing
            ' clears a slot and lowers the count.
            ArcDBNames.Item(Index) = value
        End Set
    End Property

    Public Function Validate(ByVal prop As PropEnum) As Boolean
        ' Each case only tests for Nothing. With the defaults, InstPath, SqlLogin and
        ' OperativeDBName pass, while SqlPassword, License and Instance fail until set. A value
        ' outside the enum matches no case, so the function returns False.
        Select Case prop
            Case PropEnum.InstPath
                Return Not IsNothing(InstallPath)
            Case PropEnum.SqlLogin
                Return Not IsNothing(SQLUser)
            Case PropEnum.SqlPassword
                Return Not IsNothing(SQLPass)
            Case PropEnum.OperativeDBName
                Return Not IsNothing(ODBName)
            Case PropEnum.License
                Return Not IsNothing(LicenseData)
            Case PropEnum.Instance
                Return Not IsNothing(SQLInstance)
        End Select

    End Function

End Class
