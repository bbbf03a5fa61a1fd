''' <summary>
''' Start screen that sends the user to the update path (frmConverter) or the view path (frmViewer)
''' and closes itself in both cases. The User Level menu and the encryption checkbox are shown only
''' at access level 1. The checkbox writes straight through to the saved EncryptOutputFile setting.
''' </summary>
Public Class frmMain

    Private Sub frmMain_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        If My.Settings.UserAccessLevel = 1 Then
            UserLevelToolStripMenuItem.Visible = True
            cbEncryptOutputFile.Visible = True
        End If

        ' Loaded at every level, so the box holds the setting's value even while it is hidden.
        cbEncryptOutputFile.CheckState = My.Settings.EncryptOutputFile
    End Sub

    Private Sub btnUpdateFile_Click(sender As System.Object, e As System.EventArgs) Handles btnUpdateFile.Click
        frmConverter.Show()
        Me.Close()
    End Sub

    Private Sub btnViewFile_Click(sender As System.Object, e As System.EventArgs) Handles btnViewFile.Click
        frmViewer.Show()
        Me.Close()
    End Sub

    Private Sub cbEncryptOutputFile_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbEncryptOutputFile.CheckedChanged
        My.Settings.EncryptOutputFile = cbEncryptOutputFile.CheckState
        My.Settings.Save()
    End Sub

    Private Sub UserLevelToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UserLevelToolStripMenuItem.Click
        changeUserLevel()
        ' After changeUserLevel, any level other than 1 hides both controls. Nothing here shows
        ' them again; only Load does that.
        If My.Settings.UserAccessLevel <> 1 Then
            UserLevelToolStripMenuItem.Visible = False
            cbEncryptOutputFile.Visible = False
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        createAboutScreen(Me)
    End Sub

    Private Sub ViewHelpInformationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ViewHelpInformationToolStripMenuItem.Click
        createHelpScreen(Me)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

End Class
