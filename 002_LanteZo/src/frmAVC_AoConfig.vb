''' <summary>
''' Shows the settings of one analog output at a time, chosen by the combo box, and reloads the
''' screen data when the form is shown, when the choice changes while the form is visible, and from
''' the refresh menu.
''' </summary>
Public Class frmAVC_AoConfig

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub cmboAnalogOutputSelect_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmboAnalogOutputSelect.SelectedIndexChanged
        ' Index 1 selects output 2. Every other index, including -1 when nothing is selected,
        ' shows output 1.
        gbAnalogOut1.Visible = (cmboAnalogOutputSelect.SelectedIndex <> 1)
        pnlActiveOut1.Visible = (cmboAnalogOutputSelect.SelectedIndex <> 1)
        gbAnalogOut2.Visible = (cmboAnalogOutputSelect.SelectedIndex = 1)
        pnlActiveOut2.Visible = (cmboAnalogOutputSelect.SelectedIndex = 1)
        ' While the form is hidden, a change of selection only switches panels. The Shown handler
        ' does the first reload.
        If Visible Then RefreshScreenData()
    End Sub

    Private Sub frmAVC_AoConfig_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        RefreshScreenData()
    End Sub

    Private Sub RefreshScreenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshScreenToolStripMenuItem.Click
        cmdUpdateScreen.Visible = False
        cmdUpdateController.Visible = False
        RefreshScreenData()
    End Sub

    Protected Overrides Sub OnLostFocus(e As EventArgs)
        ' Lost-focus handling is passed to the base form only while this form is visible. A hidden
        ' form ignores it.
        If Visible Then MyBase.OnLostFocus(e)
    End Sub

    Private Sub CloseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem.Click
        Close()
    End Sub
End Class
