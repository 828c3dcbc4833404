' Gates use of the application on accepting the license: agreeing needs the checkbox ticked and is
' saved in settings, while declining ends the process.
Imports Telerik.WinControls.UI
Imports Telerik.WinControls

Imports System.ComponentModel

Public Class FrmEULA

    Private Sub btnAgree_Click(sender As Object, e As EventArgs) Handles btnAgree.Click
        If chkAgree.Checked = False Then
            RadMessageBox.Show("You must check the Agree checkbox stating you understand and agree with the terms and conditions to use this product.", "STNA EULA", MessageBoxButtons.OK, RadMessageIcon.Exclamation)
            Exit Sub
        End If
        ' Saved at once so later runs can see the agreement.
        My.Settings.AgreedEULA = True
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub btnNoThanks_Click(sender As Object, e As EventArgs) Handles btnNoThanks.Click
        frmMain.Close()
        End
    End Sub

    Private Sub FrmEULA_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        If My.Settings.AgreedEULA Then Exit Sub
        ' Closing with the box ticked but without clicking Agree leaves the setting unsaved.
        If chkAgree.Checked = False Then End
    End Sub

End Class
