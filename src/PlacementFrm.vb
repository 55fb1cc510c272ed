''' <summary>
''' A wizard step that collects the installation folder and shortcut options into the shared
''' IntFunction.MyInfo object. On load it localizes the form, fills the path box from MyInfo and
''' attaches hover handlers that swap button and checkbox images. A folder chosen with Browse, or
''' text typed into the box, passes the free-space check on its drive before it is stored and Next
''' is enabled. Back shows CheckUpFrm and Next shows SQLManageFrm, hiding this form so its entries
''' remain for a later return.
''' </summary>
Public Class PlacementFrm

    ''' <summary>
    ''' Hiding instead of closing keeps this instance's entries and does not raise FormClosing,
    ''' which Load wires to IntFunction.ClosingMethod.
    ''' </summary>
    Private Sub BtnStepBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStepBack.Click
        Me.btnStepBack.Image = My.Resources.button_nextbackquit_pressed
        Me.Hide()
        CheckUpFrm.Show()
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.btnExit.Image = My.Resources.button_nextbackquit_pressed
        ' Closing raises FormClosing, so IntFunction.ClosingMethod runs here, unlike with Back or
        ' Next.
        Me.Close()
    End Sub

    Private Sub PlacementFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Calvevan.GlobalizationClass.LocalizeForm(Me)
        AddHandler Me.FormClosing, AddressOf IntFunction.ClosingMethod


        ' The loop variable is typed as Button, so every control in Panel2 must be a Button or the
        ' cast throws.
        For Each ctrl As Button In Me.SplitContainer1.Panel2.Controls
            AddHandler ctrl.MouseMove, AddressOf IntFunction.MouseMoveHandler
            AddHandler ctrl.MouseLeave, AddressOf IntFunction.MouseLeaveHandler
            System.Threading.Thread.Sleep(1)
        Next

        ' Here the type is tested first, so non-button controls are skipped; these buttons use
        ' this form's own handlers, which show the browse images.
        For Each ctrl In Me.gbPlacements.Controls
            If TypeOf ctrl Is Button Then
                AddHandler CType(ctrl, Button).MouseMove, AddressOf MouseMoveHandler
                AddHandler CType(ctrl, Button).MouseLeave, AddressOf MouseLeaveHandler
                System.Threading.Thread.Sleep(1)
            End If
        Next


        ' Only checkboxes get the shared IntFunction hover handlers; other controls in the group
        ' are left alone.
        For Each ctrl In Me.gbShortcuts.Controls
            If TypeOf ctrl Is CheckBox Then
                AddHandler CType(ctrl, CheckBox).MouseMove, AddressOf IntFunction.CheckBoxMouseMoveMethod
                AddHandler CType(ctrl, CheckBox).MouseLeave, AddressOf IntFunction.CheckBoxMouseLeaveMethod
                System.Threading.Thread.Sleep(1)
            End If
        Next

        ' Assigning Text raises TextChanged, so the free-space check runs at load and sets Next's
        ' enabled state from the stored path.
        Me.TextBox1.Text = IntFunction.MyInfo.MyInstallPath
    End Sub

    Private Sub BtnNextStep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextStep.Click
        Me.btnNextStep.Image = My.Resources.button_nextbackquit_pressed
        Me.Hide()
        ' Copies the box's current text into shared state so SQLManageFrm reads the final path.
        IntFunction.MyInfo.MyInstallPath = Me.TextBox1.Text
        SQLManageFrm.Show()
    End Sub

    Private Sub BtnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Me.btnBrowse.Image = My.Resources.button_browse_pressed

        ' Using disposes the dialog after it closes, whichever button the user pressed.
        Using FolderDialog As New FolderBrowserDialog
            With FolderDialog
                .Description = Calvevan.GlobalizationClass.GetResourceValue("InstallationLocationDescriptionText")
                .RootFolder = Environment.SpecialFolder.MyComputer
                .ShowNewFolderButton = True
                .ShowDialog()

                ' Comparing a string with "" using > is true for any non-empty path; the folder
                ' must also exist on disk.
                If (.SelectedPath > "" AndAlso IO.Directory.Exists(.SelectedPath)) Then


                    ' Only the drive part of the path is checked: "D:\Apps\bb" gives "D:\". If
                    ' the check fails, the chosen path is neither shown nor stored, and Next stays
                    ' disabled.
                    If Not CheckFreeSpace(IO.Path.GetPathRoot(.SelectedPath), 20000) Then
                        Me.btnNextStep.Enabled = False
                    Else
                        ' Clears any error marker previously shown beside the path box.
                        Me.ErrorProvider1.SetError(Me.TextBox1, Nothing)
                        ' This assignment also raises TextChanged, which repeats the check and
                        ' enables Next by the same rule.
                        Me.TextBox1.Text = .SelectedPath
                        IntFunction.MyInfo.MyInstallPath = .SelectedPath
                        Me.btnNextStep.Enabled = True
                    End If

                End If
            End With
        End Using
    End Sub
    Private Sub CBAutostart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAutostart.CheckedChanged

    End Sub

    Private Sub CBCreateGroup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCreateGroup.CheckedChanged
        ' The shared flag follows the box; the image swap uses late binding on sender, so sender
        ' must be a control with Checked and Image.
        IntFunction.MyInfo.NeedProgramGroup = Me.cbCreateGroup.Checked
        If sender.Checked Then
            sender.Image = My.Resources.checkbox_checked
        Else
            sender.Image = My.Resources.checkbox_empty
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Runs on every edit, typed or assigned, so Next is enabled only while the drive of the
        ' current text passes the check; only passing text is stored. Empty text has no root.
        If Me.TextBox1.Text = "" OrElse Not CheckFreeSpace(IO.Path.GetPathRoot(Me.TextBox1.Text), 20000) Then
            Me.btnNextStep.Enabled = False
        Else
            Me.btnNextStep.Enabled = True
            IntFunction.MyInfo.MyInstallPath = Me.TextBox1.Text
        End If
    End Sub

    ''' <summary>
    ''' Attached only to buttons in gbPlacements, giving them the browse hover image.
    ''' </summary>
    Private Sub MouseMoveHandler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        sender.Image = My.Resources.button_browse_over
    End Sub
    Private Sub MouseLeaveHandler(ByVal sender As Object, ByVal e As System.EventArgs)
        sender.Image = My.Resources.button_browse_basic
    End Sub

    Private Sub cbShortcutOnDesktop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbShortcutOnDesktop.CheckedChanged
        ' Mirrors the desktop-shortcut box into shared state and swaps its image the same way as
        ' the group box.
        IntFunction.MyInfo.ShortcutOnDesktop = Me.cbShortcutOnDesktop.Checked
        If sender.Checked Then
            sender.Image = My.Resources.checkbox_checked
        Else
            sender.Image = My.Resources.checkbox_empty
        End If
    End Sub

    Private Sub tbInstallationNotify2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbInstallationNotify2.TextChanged

    End Sub

    Private Sub tbInstallationNotify_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbInstallationNotify.TextChanged

    End Sub
End Class
