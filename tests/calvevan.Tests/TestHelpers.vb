<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What tests/run hands the tests: the SQL Server stand-in it started and the stubs folder.
''' </summary>
Friend Module TestHelpers
    Public ReadOnly Instance As String = Environment.GetEnvironmentVariable("SQLSTUB_INSTANCE")
    Public ReadOnly Password As String = Environment.GetEnvironmentVariable("SQLSTUB_PASSWORD")
    Public ReadOnly DataFolder As String = Environment.GetEnvironmentVariable("SQLSTUB_DATA")
    Public ReadOnly StubsFolder As String = Environment.GetEnvironmentVariable("CALVEVAN_STUBS")

    ''' <summary>
    ''' The program's own default form instances (My.Forms), which its pages show one another by.
    ''' </summary>
    Public ReadOnly Property WizardForms As calvevan.My.MyProject.MyForms
        Get
            Return calvevan.My.MyProject.Forms
        End Get
    End Property

    Public Sub UseStandIn()
        IntFunction.MyInfo.MyInstance = Instance
        IntFunction.MyInfo.MySQLUser = "sa"
        IntFunction.MyInfo.MySQLPass = Password
    End Sub

    ''' <summary>
    ''' Runs the message loop until the condition holds or the time is up.
    ''' </summary>
    Public Function Pump(ByVal Condition As Func(Of Boolean), Optional ByVal Seconds As Integer = 60) As Boolean
        Dim Deadline As Date = Now.AddSeconds(Seconds)
        Do Until Condition() OrElse Now > Deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return Condition()
    End Function
End Module
