''' <summary>
''' Fills the about box with the product name and version and the stored user level and product key,
''' and opens the agreement and revision forms as windows owned by this one.
''' </summary>
Public Class frmAbout

    Private Sub frmAbout_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        lblProductName.Text = My.Application.Info.ProductName
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString()
        lblUserLevel.Text = "User Level: " & My.Settings.UserAccessLevel
        lblProductKey.Text = "Product Key: " & My.Settings.SoftwareProductKeys
    End Sub

    'frmEula checks for this owner, so it shows the agreement again instead of skipping it
    Private Sub btnEula_Click(sender As System.Object, e As System.EventArgs) Handles btnEula.Click
        Dim eula As New frmEula
        Me.AddOwnedForm(eula)
        eula.Show()
    End Sub

    Private Sub btnRevisions_Click(sender As System.Object, e As System.EventArgs) Handles btnRevisions.Click
        Dim revisions As New frmRevisions
        Me.AddOwnedForm(revisions)
        ' ShowDialog blocks until the revisions form closes, so the Dispose call below runs only
        ' after that.
        revisions.ShowDialog()
        revisions.Dispose()
    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

End Class
