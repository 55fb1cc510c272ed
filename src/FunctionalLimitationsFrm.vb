''' <summary>
''' Runs one step of an installer wizard in which the user chooses full mode, which uses a license
''' file, or trial mode. Back hides this form and shows LicenseFrm, while Install hides it and shows
''' InstallFrm. Before that hand-off, Install sends the chosen path to GetLicenseData, but only in
''' full mode. Load localizes the form, hooks a closing handler and wires hover images onto its
''' buttons and radio buttons.
''' </summary>
Public Class FunctionalLimitationsFrm
    Private Sub BtnStepBack_Click(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) Handles btnStepBack.Click
        btnStepBack.Image = My.Resources.button_nextbackquit_pressed
        ' Hiding rather than closing keeps this instance, with its choices, so the user can come
        ' back to it.
        Me.Hide()
        LicenseFrm.Show()
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles btnExit.Click
        btnExit.Image = My.Resources.button_nextbackquit_pressed
        ' Unlike Hide, Close raises FormClosing, so ClosingMethod, which Load attaches, runs here.
        Me.Close()
    End Sub

    Private Sub RBFull_CheckedChanged(ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) Handles RBFull.CheckedChanged
        ' The sender is typed Object, so Checked and Image are found by late binding at run time.
        If sender.Checked Then
            sender.Image = My.Resources.radio_checked
        Else
            sender.Image = My.Resources.radio_empty
        End If

        ' Both controls follow RBFull, so in trial mode the path box and the browse button stay
        ' disabled.
        TextBox1.Enabled = RBFull.Checked
        btnBrowseLicense.Enabled = RBFull.Checked
    End Sub

    Private Sub BtnBrowseLicense_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) Handles btnBrowseLicense.Click
        btnBrowseLicense.Image = My.Resources.button_browse_pressed

        Using Dl As New OpenFileDialog
            With Dl
                .CheckFileExists = True
                .CheckPathExists = True
                .Filter = GlobalizationClass.GetResourceValue("LicenseFileFilterText")
                .Multiselect = False
                .RestoreDirectory = True
                .ShowHelp = False
                .ShowReadOnly = True
                .Title = GlobalizationClass.GetResourceValue("btnBrowseLicenseText")
                ' Cancel keeps the path already chosen.
                If .ShowDialog() = DialogResult.OK Then TextBox1.Text = .FileName
            End With
        End Using
    End Sub

    Private Sub BtnInstall_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) Handles btnInstall.Click
        btnInstall.Image = My.Resources.button_nextbackquit_pressed
        ' Trial mode skips license reading, and in full mode the path is passed unchecked and may
        ' be empty.
        If RBFull.Checked Then
            Call GetLicenseData(TextBox1.Text)
        End If
        Me.Hide()
        InstallFrm.Show()
    End Sub

    Private Sub FunctionalLimitationsFrm_Load(ByVal sender As Object, _
                                              ByVal e As System.EventArgs) Handles MyBase.Load
        Call LocalizeForm(Me)
        AddHandler Me.FormClosing, AddressOf ClosingMethod

        Dim btn As Button
        ' The loop variable is typed Button, so every control in Panel2 must be a Button or the
        ' cast fails.
        For Each btn In SplitContainer1.Panel2.Controls
            AddHandler btn.MouseMove, AddressOf IntFunction.MouseMoveHandler
            AddHandler btn.MouseLeave, AddressOf IntFunction.MouseLeaveHandler
            Threading.Thread.Sleep(1)
        Next

        For Each Ctrl In gbFunctionalLimitation.Controls
            ' This loop checks each control's type, so other controls in the group box are
            ' skipped.
            If TypeOf Ctrl Is Button Then
                AddHandler CType(Ctrl, Button).MouseMove, AddressOf MouseMoveHandler
                AddHandler CType(Ctrl, Button).MouseLeave, AddressOf MouseLeaveHandler
            ElseIf TypeOf Ctrl Is RadioButton Then
                AddHandler CType(Ctrl, RadioButton).MouseMove, AddressOf RBMouseMoveMethod
                AddHandler CType(Ctrl, RadioButton).MouseLeave, AddressOf RBMouseLeaveMethod
            End If
            Threading.Thread.Sleep(1)
        Next
    End Sub

    Private Sub RBTrial_CheckedChanged(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs) Handles RBTrial.CheckedChanged
        If sender.Checked Then
            sender.Image = My.Resources.radio_checked
        Else
            sender.Image = My.Resources.radio_empty
        End If
    End Sub

    Private Sub MouseMoveHandler(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' This relies on the sender having an Image property, as the buttons wired in Load do.
        sender.Image = My.Resources.button_license_over
    End Sub

    Private Sub MouseLeaveHandler(ByVal sender As Object, ByVal e As EventArgs)
        sender.Image = My.Resources.button_license_basic
    End Sub

    Private Sub tbLicLimitation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbLicLimitation.TextChanged

    End Sub
End Class
