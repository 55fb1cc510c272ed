''' <summary>
''' License agreement screen where accepting hides it and shows CheckUpFrm, declining warns and ends
''' the application, exit closes the form, and print calls IntFunction.Print. Each button switches
''' to the pressed image when clicked. Load localizes the form, attaches IntFunction.ClosingMethod
''' to FormClosing, and wires IntFunction's mouse move and leave handlers to the buttons in both
''' split panels.
''' </summary>
Public Class LicenseFrm
    Private Sub BtnNoAssume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNoAssume.Click
        btnNoAssume.Image = My.Resources.button_nextbackquit_pressed

        ' The message box is modal, so End runs only after the user dismisses the warning, and
        ' declining always terminates the application.
        MessageBox.Show(GlobalizationClass.GetResourceValue("AgreementValidationWarningMessageText"), _
                        Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        btnExit.Image = My.Resources.button_nextbackquit_pressed
        Me.Close()
    End Sub

    Private Sub BtnAssume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAssume.Click
        btnAssume.Image = My.Resources.button_nextbackquit_pressed
        ' Hide does not raise FormClosing, so ClosingMethod is not triggered when moving on to
        ' CheckUpFrm, and this form instance stays alive.
        Me.Hide()
        My.Forms.CheckUpFrm.Show()
    End Sub

    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        btnPrint.Image = My.Resources.button_nextbackquit_pressed
        IntFunction.Print()
    End Sub

    Private Sub LicenseFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GlobalizationClass.LocalizeForm(Me)

        AddHandler Me.FormClosing, AddressOf IntFunction.ClosingMethod

        ' Set own colors of buttons
        For Each b As Control In Me.SplitContainer1.Panel2.Controls
            ' Comparing the exact type name matches only plain Button controls, whereas the TypeOf
            ' check below also matches types derived from Button.
            If b.GetType.ToString.Equals("System.Windows.Forms.Button") Then

                AddHandler DirectCast(b, Button).MouseMove, AddressOf IntFunction.MouseMoveHandler
                AddHandler DirectCast(b, Button).MouseLeave, AddressOf IntFunction.MouseLeaveHandler
            End If

            System.Threading.Thread.Sleep(1)
        Next

        ' Set Own colors of print button
        For Each b As Object In Me.SplitContainer1.Panel1.Controls
            If TypeOf b Is Button Then

                AddHandler DirectCast(b, Button).MouseMove, AddressOf IntFunction.MouseMoveHandler
                AddHandler DirectCast(b, Button).MouseLeave, AddressOf IntFunction.MouseLeaveHandler
            End If
            System.Threading.Thread.Sleep(1)
        Next


    End Sub

    Private Sub tbLicense_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbLicense.TextChanged

    End Sub
End Class
