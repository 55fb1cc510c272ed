' Shows the progress of an installation that runs on a separate thread. On load the form localizes
' itself, wires mouse handlers to its buttons, creates a setup worker for the current culture,
' hands it this form and starts the worker's thread. The public delegate fields wrap private
' methods that set the progress bar maximum and value, the current-action label and the log list.
' Timer1 polls the thread and, once it ends, hides this form and shows a success or error form
' according to the worker's ResultCode.
Imports System.Resources

Public Class InstallFrm
    Private swc As SetupWorkerCls
    Public MaxValueDelegate As New SetMaxValueDelegate(AddressOf SetMaxValueMethod)
    Private Sub SetMaxValueMethod(ByVal val As Integer)
        Me.ProgressBar1.Maximum = val
    End Sub
    Public ProgressBarDelegate As New SetProgressBarValueDelegate(AddressOf SetUpProgressValue)
    Private Sub SetUpProgressValue(ByVal val As Integer)
        Me.ProgressBar1.Value = val
    End Sub
    Public CurrentActionDelegate As New SetCurrentActionValueDelegate(AddressOf SetCurrentActionValue)
    Private Sub SetCurrentActionValue(ByVal val As String)
        Me.LblCurrent.Text = val
    End Sub
    Public LogEventDelegate As New AddLogEventDelegate(AddressOf AddLogEventMethod)
    Private Sub AddLogEventMethod(ByVal val As String)
        With Me.ListView1
            .Items.Add(val)
            ' The index Count - 1 is the item just added, so the list scrolls to keep the newest
            ' log line visible.
            .Items(.Items.Count - 1).EnsureVisible()
        End With
    End Sub
    Private Sub InstallFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GlobalizationClass.LocalizeForm(Me)
        AddHandler Me.FormClosing, AddressOf ClosingMethod
        ' Each control in Panel2 is typed as Button in this loop, so the panel is expected to hold
        ' only buttons.
        For Each ctl As Button In Me.SplitContainer1.Panel2.Controls
            AddHandler ctl.MouseMove, AddressOf IntFunction.MouseMoveHandler
            AddHandler ctl.MouseLeave, AddressOf IntFunction.MouseLeaveHandler
            System.Threading.Thread.Sleep(1)
        Next
        'Запуск потока инсталяции
        swc = IntFunction.SW.NewSetupWorker(Application.CurrentCulture)
        swc._MainFrm = Me
        swc._SetupThread.Start()
    End Sub
    Private Sub ClosingMethod(ByVal sender As Object, ByVal e As FormClosingEventArgs)
        Dim ans As DialogResult = DialogResult.None
        ' Button2 (No) is the default, so pressing Enter keeps the installation running.
        ans = MessageBox.Show(GlobalizationClass.GetResourceValue("Message6Text"), Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        Select Case ans
            Case Windows.Forms.DialogResult.Yes
                swc._SetupThread.Abort()
                End
            Case Windows.Forms.DialogResult.No
                e.Cancel = True
        End Select
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If swc._SetupThread.IsAlive = False Then
            ' Disabling the timer first means the result form is shown only once.
            Timer1.Enabled = False
            Me.Hide()
            If swc.ResultCode = 0 Then
                CompliteFrm.Show()
            Else
                ErrDlgFrm.Show()
            End If

        End If
    End Sub
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closing goes through ClosingMethod, so the user still has to confirm the cancel.
        Me.Close()
    End Sub
    Public Delegate Sub AddLogEventDelegate(ByVal val As String)
    Public Delegate Sub SetCurrentActionValueDelegate(ByVal val As String)
    Public Delegate Sub SetMaxValueDelegate(ByVal val As Integer)
    Public Delegate Sub SetProgressBarValueDelegate(ByVal val As Integer)
End Class
