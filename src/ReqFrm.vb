' Shows a prerequisites form. On load it localizes itself, attaches the shared closing handler and
' the button hover handlers from IntFunction. Next hides it and opens WelcomeFrm, while Exit
' closes it.
Imports System.Data.SqlClient
Imports System.Threading
Imports calvevan.IntFunction
Imports calvevan.GlobalizationClass
Imports Microsoft.Win32

Public Class ReqFrm

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        btnExit.Image = My.Resources.button_nextbackquit_pressed
        Me.Close()
    End Sub

    Private Sub ReqFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LocalizeForm(Me)
        AddHandler Me.FormClosing, AddressOf IntFunction.ClosingMethod
        ' The loop variable casts each control in Panel2 to Button, so only buttons may be placed
        ' there or the loop throws InvalidCastException.
        For Each btn As Button In SplitContainer1.Panel2.Controls
            AddHandler btn.MouseMove, AddressOf IntFunction.MouseMoveHandler
            AddHandler btn.MouseLeave, AddressOf IntFunction.MouseLeaveHandler
            Thread.Sleep(1)
        Next
    End Sub

    Private Sub BtnStepFWD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextStep.Click
        btnNextStep.Image = My.Resources.button_nextbackquit_pressed
        ' Hide keeps this form alive without raising FormClosing, so the ClosingMethod handler
        ' attached on load runs only through Exit or another real close.
        Me.Hide()
        WelcomeFrm.Show()
    End Sub

    Private Sub tbPrerequestiesInfo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbPrerequestiesInfo.TextChanged

    End Sub

    Private Sub tbTechReqServer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTechReqServer.TextChanged

    End Sub
End Class
