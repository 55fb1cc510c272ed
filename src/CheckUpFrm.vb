' A wizard step that checks whether the framework, four SQL Server editions and a Management
' Studio are present. For each one it shows a checked or empty checkbox image and enables an
' install button only when the component is missing. Load wires shared hover and closing handlers
' from IntFunction, then runs the detection probes in a fixed order. A timer gates the Next button
' on the SQL Server buttons. Install buttons and link labels each share one handler that reads its
' target from the control's Tag, and Back and Next hide this form rather than close it.
Imports System.Text.RegularExpressions
Imports System.Threading

Public Class CheckUpFrm

    ''' <summary>
    ''' Hides instead of closing, so the detection results and button states stay intact if the user
    ''' comes back to this step from LicenseFrm.
    ''' </summary>
    Private Sub BtnStepBack_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnStepBack.Click
        Hide()
        LicenseFrm.Show()
    End Sub

    ''' <summary>
    ''' Close raises FormClosing, which Load routed to IntFunction.ClosingMethod, so that shared
    ''' method decides what exiting from this step does.
    ''' </summary>
    Private Sub BtnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExit.Click
        Close()
    End Sub


    ''' <summary>
    ''' Detaches the shared link, install-button, closing and hover handlers when the form is
    ''' disposed, mirroring the AddHandler calls made in Load.
    ''' </summary>
    Private Sub CheckUpFrm_Disposed(ByVal sender As Object, ByVal e As EventArgs) _
     Handles Me.Disposed
        RemoveHandler LinkFW.LinkClicked, AddressOf LinkClickedHandler
        RemoveHandler LinkLabelSql2005.LinkClicked, AddressOf LinkClickedHandler
        RemoveHandler LinkLabelSqlMS.LinkClicked, AddressOf LinkClickedHandler
        RemoveHandler btnInstall_FW.Click, AddressOf BtnClickHandler
        RemoveHandler btnInstall_Sql2005.Click, AddressOf BtnClickHandler
        RemoveHandler btnInstall_SqlMS.Click, AddressOf BtnClickHandler
        RemoveHandler FormClosing, AddressOf IntFunction.ClosingMethod
        Dim item As Button
        Dim obj As Object
        ' The loop variable is typed Button, so every control directly inside Panel2 must be a
        ' Button; any other control type there would throw an InvalidCastException at the implicit
        ' cast.
        For Each item In SplitContainer1.Panel2.Controls
            RemoveHandler item.MouseMove, AddressOf IntFunction.MouseMoveHandler
            RemoveHandler item.MouseLeave, AddressOf IntFunction.MouseLeaveHandler
            Thread.Sleep(1)
        Next

        ' The group box mixes buttons with picture boxes and link labels, so this loop is untyped
        ' and filters with TypeOf before casting.
        For Each obj In gbCheckUpComponents.Controls
            If TypeOf obj Is Button Then
                RemoveHandler CType(obj, Button).MouseMove, AddressOf IntFunction.MouseMoveHandler
                RemoveHandler CType(obj, Button).MouseLeave, AddressOf IntFunction.MouseLeaveHandler
            End If
            Thread.Sleep(1)
        Next
    End Sub

    ''' <summary>
    ''' Localization runs before any image or Enabled state is set, so the probes below are the last
    ''' thing to touch these controls during Load.
    ''' </summary>
    Private Sub CheckUpFrm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        GlobalizationClass.LocalizeForm(Me)
        AddHandler FormClosing, AddressOf IntFunction.ClosingMethod

        AddHandler LinkFW.LinkClicked, AddressOf LinkClickedHandler
        AddHandler LinkLabelSql2005.LinkClicked, AddressOf LinkClickedHandler
        AddHandler LinkLabelSqlMS.LinkClicked, AddressOf LinkClickedHandler
        AddHandler LinkLabelSql2008.LinkClicked, AddressOf LinkClickedHandler
        AddHandler LinkLabelSql2012.LinkClicked, AddressOf LinkClickedHandler
        AddHandler LinkLabelSql2014.LinkClicked, AddressOf LinkClickedHandler
        AddHandler btnInstall_FW.Click, AddressOf BtnClickHandler
        AddHandler btnInstall_Sql2005.Click, AddressOf BtnClickHandler
        AddHandler btnInstall_SqlMS.Click, AddressOf BtnClickHandler
        AddHandler btnInstall_Sql2008.Click, AddressOf BtnClickHandler
        AddHandler btnInstall_Sql2012.Click, AddressOf BtnClickHandler
        AddHandler btnInstall_Sql2014.Click, AddressOf BtnClickHandler
        Dim item As Button
        Dim obj As Object
        ' Same typing rule as in the Disposed handler: Panel2 must hold only Buttons for this loop
        ' to run without a cast failure.
        For Each item In SplitContainer1.Panel2.Controls
            AddHandler item.MouseMove, AddressOf IntFunction.MouseMoveHandler
            AddHandler item.MouseLeave, AddressOf IntFunction.MouseLeaveHandler
            Thread.Sleep(1)
        Next

        For Each obj In gbCheckUpComponents.Controls
            If TypeOf obj Is Button Then
                AddHandler CType(obj, Button).MouseMove, AddressOf IntFunction.MouseMoveHandler
                AddHandler CType(obj, Button).MouseLeave, AddressOf IntFunction.MouseLeaveHandler
            End If
            Thread.Sleep(1)
        Next
        ' A passing framework check shows a checked box and disables the framework install button;
        ' a failing one leaves the button clickable for BtnClickHandler.
        If IntFunction.DotNetIstalled("4.") Then
            PictureBoxFW.Image = My.Resources.checkbox_checked
            btnInstall_FW.Enabled = False
        Else
            PictureBoxFW.Image = My.Resources.checkbox_empty
            btnInstall_FW.Enabled = True
        End If


        ' First pass uses GetSoftwareInfo for each SQL Server edition. The second argument is
        ' False only for 2005 and True for 2008, 2012 and 2014.
        If IntFunction.GetSoftwareInfo("Microsoft SQL Server 2005", False) Then
            PictureBoxSql2005.Image = My.Resources.checkbox_checked
            btnInstall_Sql2005.Enabled = False
        Else
            PictureBoxSql2005.Image = My.Resources.checkbox_empty
            btnInstall_Sql2005.Enabled = True
        End If

        If IntFunction.GetSoftwareInfo("Microsoft SQL Server 2008", True) Then
            PictureBoxSql2008.Image = My.Resources.checkbox_checked
            btnInstall_Sql2008.Enabled = False
        Else
            PictureBoxSql2008.Image = My.Resources.checkbox_empty
            btnInstall_Sql2008.Enabled = True
        End If

        If IntFunction.GetSoftwareInfo("Microsoft SQL Server 2012", True) Then
            PictureBoxSql2012.Image = My.Resources.checkbox_checked
            btnInstall_Sql2012.Enabled = False
        Else
            PictureBoxSql2012.Image = My.Resources.checkbox_empty
            btnInstall_Sql2012.Enabled = True
        End If

        If IntFunction.GetSoftwareInfo("Microsoft SQL Server 2014", True) Then
            PictureBoxSql2014.Image = My.Resources.checkbox_checked
            btnInstall_Sql2014.Enabled = False
        Else
            PictureBoxSql2014.Image = My.Resources.checkbox_empty
            btnInstall_Sql2014.Enabled = True
        End If

        ' Second pass calls GetSoftwareInfo64, but only for editions the first pass missed,
        ' because an enabled button means "not found yet". For example, if 2008 was found above,
        ' its button is already disabled and the block at 124 is skipped. A hit in either pass
        ' therefore ends with the button disabled.
        If btnInstall_Sql2005.Enabled Then
            If IntFunction.GetSoftwareInfo64("Microsoft SQL Server 2005", False) Then
                PictureBoxSql2005.Image = My.Resources.checkbox_checked
                btnInstall_Sql2005.Enabled = False
            Else
                PictureBoxSql2005.Image = My.Resources.checkbox_empty
                btnInstall_Sql2005.Enabled = True
            End If
        End If
        If btnInstall_Sql2008.Enabled Then
            If IntFunction.GetSoftwareInfo64("Microsoft SQL Server 2008", True) Then
                PictureBoxSql2008.Image = My.Resources.checkbox_checked
                btnInstall_Sql2008.Enabled = False
            Else
                PictureBoxSql2008.Image = My.Resources.checkbox_empty
                btnInstall_Sql2008.Enabled = True
            End If
        End If
        If btnInstall_Sql2012.Enabled Then
            If IntFunction.GetSoftwareInfo64("Microsoft SQL Server 2012", True) Then
                PictureBoxSql2012.Image = My.Resources.checkbox_checked
                btnInstall_Sql2012.Enabled = False
            Else
                PictureBoxSql2012.Image = My.Resources.checkbox_empty
                btnInstall_Sql2012.Enabled = True
            End If
        End If
        If btnInstall_Sql2014.Enabled Then
            If IntFunction.GetSoftwareInfo64("Microsoft SQL Server 2014", True) Then
                PictureBoxSql2014.Image = My.Resources.checkbox_checked
                btnInstall_Sql2014.Enabled = False
            Else
                PictureBoxSql2014.Image = My.Resources.checkbox_empty
                btnInstall_Sql2014.Enabled = True
            End If
        End If

        ' All Management Studio versions share one picture box and one button. The twelve probes
        ' below run in order: GetSoftwareInfo for 2005 to 2014, then GetSoftwareInfo64, then
        ' GetSoftwareInfoWin8. Each later probe is gated on the button still being enabled, so the
        ' first hit stops all further probing, and the button stays enabled only if all twelve
        ' miss.
        If IntFunction.GetSoftwareInfo("SQL Server 2005 Management Studio", True) Then
            PictureBoxSqlMS.Image = My.Resources.checkbox_checked
            btnInstall_SqlMS.Enabled = False
        Else
            PictureBoxSqlMS.Image = My.Resources.checkbox_empty
            btnInstall_SqlMS.Enabled = True
        End If

        If btnInstall_SqlMS.Enabled Then
            If IntFunction.GetSoftwareInfo("SQL Server 2008 Management Studio", True) Then
                PictureBoxSqlMS.Image = My.Resources.checkbox_checked
                btnInstall_SqlMS.Enabled = False
            Else
                PictureBoxSqlMS.Image = My.Resources.checkbox_empty
                btnInstall_SqlMS.Enabled = True
            End If
        End If
        If btnInstall_SqlMS.Enabled Then
            If IntFunction.GetSoftwareInfo("SQL Server 2012 Management Studio", True) Then
                PictureBoxSqlMS.Image = My.Resources.checkbox_checked
                btnInstall_SqlMS.Enabled = False
            Else
                PictureBoxSqlMS.Image = My.Resources.checkbox_empty
                btnInstall_SqlMS.Enabled = True
            End If
        End If
        If btnInstall_SqlMS.Enabled Then
            If IntFunction.GetSoftwareInfo("SQL Server 2014 Management Studio", True) Then
                PictureBoxSqlMS.Image = My.Resources.checkbox_checked
                btnInstall_SqlMS.Enabled = False
            Else
                PictureBoxSqlMS.Image = My.Resources.checkbox_empty
                btnInstall_SqlMS.Enabled = True
            End If
        End If

        If btnInstall_SqlMS.Enabled Then
            ' 64-bit variants of the same four Management Studio lookups, reached only when none
            ' of the GetSoftwareInfo probes found a match.
            If IntFunction.GetSoftwareInfo64("SQL Server 2005 Management Studio", True) Then
                PictureBoxSqlMS.Image = My.Resources.checkbox_checked
                btnInstall_SqlMS.Enabled = False
            Else
                PictureBoxSqlMS.Image = My.Resources.checkbox_empty
                btnInstall_SqlMS.Enabled = True
            End If
        End If
        If btnInstall_SqlMS.Enabled Then
            If IntFunction.GetSoftwareInfo64("SQL Server 2008 Management Studio", True) Then
                PictureBoxSqlMS.Image = My.Resources.checkbox_checked
                btnInstall_SqlMS.Enabled = False
            Else
                PictureBoxSqlMS.Image = My.Resources.checkbox_empty
                btnInstall_SqlMS.Enabled = True
            End If
        End If
        If btnInstall_SqlMS.Enabled Then
            If IntFunction.GetSoftwareInfo64("SQL Server 2012 Management Studio", True) Then
                PictureBoxSqlMS.Image = My.Resources.checkbox_checked
                btnInstall_SqlMS.Enabled = False
            Else
                PictureBoxSqlMS.Image = My.Resources.checkbox_empty
                btnInstall_SqlMS.Enabled = True
            End If
        End If
        If btnInstall_SqlMS.Enabled Then
            If IntFunction.GetSoftwareInfo64("SQL Server 2014 Management Studio", True) Then
                PictureBoxSqlMS.Image = My.Resources.checkbox_checked
                btnInstall_SqlMS.Enabled = False
            Else
                PictureBoxSqlMS.Image = My.Resources.checkbox_empty
                btnInstall_SqlMS.Enabled = True
            End If
        End If
        If btnInstall_SqlMS.Enabled Then
            ' Last fallback uses GetSoftwareInfoWin8, again only while nothing earlier has
            ' disabled the button.
            If IntFunction.GetSoftwareInfoWin8("SQL Server 2005 Management Studio", True) Then
                PictureBoxSqlMS.Image = My.Resources.checkbox_checked
                btnInstall_SqlMS.Enabled = False
            Else
                PictureBoxSqlMS.Image = My.Resources.checkbox_empty
                btnInstall_SqlMS.Enabled = True
            End If
        End If
        If btnInstall_SqlMS.Enabled Then
            If IntFunction.GetSoftwareInfoWin8("SQL Server 2008 Management Studio", True) Then
                PictureBoxSqlMS.Image = My.Resources.checkbox_checked
                btnInstall_SqlMS.Enabled = False
            Else
                PictureBoxSqlMS.Image = My.Resources.checkbox_empty
                btnInstall_SqlMS.Enabled = True
            End If
        End If
        If btnInstall_SqlMS.Enabled Then
            If IntFunction.GetSoftwareInfoWin8("SQL Server 2012 Management Studio", True) Then
                PictureBoxSqlMS.Image = My.Resources.checkbox_checked
                btnInstall_SqlMS.Enabled = False
            Else
                PictureBoxSqlMS.Image = My.Resources.checkbox_empty
                btnInstall_SqlMS.Enabled = True
            End If
        End If
        If btnInstall_SqlMS.Enabled Then
            If IntFunction.GetSoftwareInfoWin8("SQL Server 2014 Management Studio", True) Then
                PictureBoxSqlMS.Image = My.Resources.checkbox_checked
                btnInstall_SqlMS.Enabled = False
            Else
                PictureBoxSqlMS.Image = My.Resources.checkbox_empty
                btnInstall_SqlMS.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts whatever the clicked link label holds in its Tag as the process file name. sender is
    ''' an Object, so sender.tag is resolved by late binding at run time.
    ''' </summary>
    Private Sub LinkClickedHandler(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        Dim sProcess As New Process
        sProcess.StartInfo.FileName = sender.tag
        sProcess.Start()
    End Sub

    ''' <summary>
    ''' Next is disabled only while all four SQL Server install buttons are enabled, meaning no
    ''' edition was detected or installed. For example, detecting 2012 disables its button, which
    ''' makes the condition false and enables Next on the following tick. The framework and
    ''' Management Studio buttons do not affect Next.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick

        If btnInstall_Sql2005.Enabled And btnInstall_Sql2008.Enabled And btnInstall_Sql2012.Enabled _
         And btnInstall_Sql2014.Enabled Then
            btnNextStep.Enabled = False
        Else
            btnNextStep.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Hides the form while an installer runs. Show at the end runs after both success and a caught
    ''' error.
    ''' </summary>
    Private Sub BtnClickHandler(ByVal sender As Object, ByVal e As EventArgs)
        Hide()
        Try
            If Not IntFunction.MyInfo.IsExpressMode Then
                Dim sProcessStartInfo As New ProcessStartInfo
                With sProcessStartInfo
                    ' The Tag is appended to CurDir() with no separator inserted, so each button's
                    ' Tag must carry its own leading path separator.
                    .FileName = CurDir() & sender.tag

                End With
                Dim nProcess As Process = Process.Start(sProcessStartInfo)

                ' Polls HasExited every millisecond on the UI thread, so the handler blocks until
                ' the installer process ends.
                Do While Not nProcess.HasExited
                    Thread.Sleep(1)
                Loop

                ' A non-zero exit code leaves the button enabled so the user can retry. A zero
                ' exit disables it, and Timer1 then counts that component as present.
                If nProcess.ExitCode <> 0 Then Exit Try
                sender.enabled = False
            Else
                Dim sProcessStartInfo As New ProcessStartInfo
                Dim ResultString As String
                ' Strips the prefix from the button name, which leaves the link label's suffix. For
                ' example, "btnInstall_Sql2008" gives "Sql2008", whose link is LinkLabelSql2008;
                ' "btnInstall_FW" gives "FW", whose link is LinkFW.
                ResultString = Regex.Replace(sender.name, "^btnInstall_", "")

                ' Controls(String) looks up a direct child of the group box by Name and returns
                ' Nothing when none matches, so a missing link label makes reading Tag throw, and
                ' the Catch reports it.
                sProcessStartInfo.FileName = gbCheckUpComponents.Controls(If(ResultString = "FW", "LinkFW", "LinkLabel" & ResultString)).Tag

                ' When IsExpressMode still reads true at the check below, End terminates the whole
                ' application right after launching the link target, so Show at the end is never
                ' reached in that case.
                Dim nProcess As Process = Process.Start(sProcessStartInfo)
                If Not IntFunction.MyInfo.IsExpressMode Then
                    Do While Not nProcess.HasExited
                        Thread.Sleep(1)
                    Loop

                    If nProcess.ExitCode = 0 Then
                        sender.enabled = False
                    End If
                Else
                    End
                End If

            End If
        Catch ex As Exception
            ' Shows the localized error prefix followed by the exception text, with the form title
            ' as caption. Control then falls through to Show, so the form reappears.
            MsgBox(GlobalizationClass.GetResourceValue("ErrorMessageText") & ex.Message, , Text)
        End Try
        Show()
    End Sub

    ''' <summary>
    ''' Both warnings are informational only and never block the move. A missing Management Studio
    ''' shows Message3Text, a missing framework shows Message7Text, and then the wizard moves on to
    ''' PlacementFrm in either case.
    ''' </summary>
    Private Sub BtnNextStep_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNextStep.Click
        If btnInstall_SqlMS.Enabled Then
            MessageBox.Show(GlobalizationClass.GetResourceValue("Message3Text"), Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        If btnInstall_FW.Enabled Then
            MessageBox.Show(GlobalizationClass.GetResourceValue("Message7Text"), Text, MessageBoxButtons.OK,
                        MessageBoxIcon.Information)
        End If

        Hide()
        PlacementFrm.Show()
    End Sub

    ''' <summary>
    ''' Load also attaches BtnClickHandler to this button, so the install work for this edition
    ''' happens in that shared handler.
    ''' </summary>
    Private Sub btnInstall_Sql2014_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnInstall_Sql2014.Click

    End Sub

    Private Sub PictureBoxSql2005_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxSql2005.Click

    End Sub

    Private Sub gbCheckUpComponents_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles gbCheckUpComponents.Enter

    End Sub

    Private Sub PictureBox4_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

End Class
