''' <summary>
''' Lets the user choose two cameras from the name list held on frmAVC_Main. On load the form
''' positions itself, fills both combo boxes with the same names and preselects the main form's
''' current cam1Index and cam2Index. Save sets frmAVC_Main.fromCameraSelection, passes both chosen
''' indices to loadCameras, then stores them in My.Settings. Cancel closes without passing anything
''' back.
''' </summary>
Public Class frmAVC_CameraSelect

    Private Sub Save_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_Btn.Click
        ' The flag is set before loadCameras runs, so that call can already see it.
        frmAVC_Main.fromCameraSelection = True
        ' A combo box with no selection reports -1. With one camera, ComboCam2 stays unselected,
        ' so its -1 is passed and saved.
        frmAVC_Main.loadCameras(ComboCam1.SelectedIndex, ComboCam2.SelectedIndex)
        My.Settings.Camera1Index = ComboCam1.SelectedIndex
        My.Settings.Camera2Index = ComboCam2.SelectedIndex
        Me.Close()
    End Sub

    Private Sub Cancel_Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Btn.Click
        Me.Close()
    End Sub


    Private Sub ComboCam1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboCam1.SelectedIndexChanged

    End Sub

    Private Sub ComboCam2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboCam2.SelectedIndexChanged

    End Sub

    Private Sub frmCameraSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = GetRelativePosition()
        Call getCameraList()
    End Sub
    Private Sub getCameraList()
        Try
            ComboCam1.Items.Clear()
            ComboCam2.Items.Clear()
            Dim k As Integer = frmAVC_Main.CameraNameList.Count
            If k > 0 Then
                For i = 0 To k - 1
                    ComboCam1.Items.Add(frmAVC_Main.CameraNameList(i))
                    ComboCam2.Items.Add(frmAVC_Main.CameraNameList(i))
                Next i
                ' With exactly one name, only the first box is usable.
                If k = 1 Then
                    ComboCam1.Enabled = True
                    ComboCam2.Enabled = False
                    ' If the stored index is not below k, the assignment throws and the empty
                    ' Catch stops the fill.
                    ComboCam1.SelectedIndex = frmAVC_Main.cam1Index
                ElseIf k > 1 Then
                    ComboCam1.Enabled = True
                    ComboCam2.Enabled = True
                    ComboCam1.SelectedIndex = frmAVC_Main.cam1Index
                    ComboCam2.SelectedIndex = frmAVC_Main.cam2Index
                End If
            Else
                ' With no names, both boxes are left empty and disabled, so Save passes -1 for
                ' both.
                ComboCam1.Refresh()
                ComboCam2.Refresh()
                ComboCam1.Enabled = False
                ComboCam2.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub frmAVC_CameraSelect_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

End Class
