''' <summary>
''' Help dialog that centers itself over its owner form, shows help text chosen by the owner's name
''' and the user's access level, and opens the factory configuration folder from either link label;
''' it must be shown with an owner set, because the load handler reads Owner.
''' </summary>
Public Class frmHelp
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub frmHelp_Load(sender As Form, e As EventArgs) Handles MyBase.Load
        ' Centers horizontally over the owner, e.g. owner Left 100, Width 800 and dialog Width 400
        ' give Left = 100 + (800 - 400) / 2 = 300.
        Me.Left = sender.Owner.Left + (sender.Owner.Width - Me.Width) / 2
        Me.Top = Owner.Top + (Owner.Height - Me.Height) / 2

        ' The lookup key is the owner form's Name followed by the access level; when no entry
        ' matches, Label1 keeps its existing text.
        If Help_Text.HelpText.ContainsKey(sender.Owner.Name & My.Settings.UserAccessLevel) Then
            Me.Label1.Text = Help_Text.HelpText.Item(sender.Owner.Name & My.Settings.UserAccessLevel)
        End If
        llAVCFactoryConfig.Links(0).LinkData = Application.StartupPath & "\Factory Configuration Files"
        llGARVIDEXFactoryConfig.Links(0).LinkData = Application.StartupPath & "\Factory Configuration Files"
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llGARVIDEXFactoryConfig.LinkClicked
        e.Link.Visited = True
        ' Each link's data is the folder path set at load, so starting it opens that folder.
        System.Diagnostics.Process.Start(e.Link.LinkData.ToString())
    End Sub

    Private Sub llAVCFactoryConfig_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llAVCFactoryConfig.LinkClicked
        e.Link.Visited = True
        System.Diagnostics.Process.Start(e.Link.LinkData.ToString())
    End Sub
End Class
