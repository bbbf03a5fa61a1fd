Public Class frmSaveLoadConfigurationFile

    Private Sub frmSaveLoadConfigurationFile_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.Location = GetRelativePosition()

        ' A type containing both names gets GARVIDEX's 46; any other keeps Maximum 100.
        If InStr(DeviceType, "GARVIDEX") Then
            DiskProgressBar.Maximum = 41 + 5
        ElseIf InStr(DeviceType, "AVC") Then
            DiskProgressBar.Maximum = 63 + 7
        End If

    End Sub
End Class
