''' <summary>
''' Shows the product name and informational version, both read from attributes of the assembly that
''' defines this form, and opens further dialogs. cmdUserLevels is visible only if
''' DisplayHelpFromCommunications is True at load. For product key information,
''' DisplayProductKeyInfo and ForceRegistrationForm are set before the registration form opens
''' modally; afterwards only DisplayProductKeyInfo is reset, and ForceRegistrationForm stays True.
''' </summary>
Public Class frmAbout
    Public DisplayProductKeyInfo As Boolean = False

    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Program As Reflection.Assembly = GetType(frmAbout).Assembly
        lblProductName.Text = CType(Attribute.GetCustomAttribute(Program, GetType(Reflection.AssemblyProductAttribute)), Reflection.AssemblyProductAttribute).Product
        lblVersion.Text = "Version " & CType(Attribute.GetCustomAttribute(Program, GetType(Reflection.AssemblyInformationalVersionAttribute)), Reflection.AssemblyInformationalVersionAttribute).InformationalVersion
        cmdUserLevels.Visible = DisplayHelpFromCommunications
    End Sub

    Private Sub cmdProductKeyInfo_Click(sender As Object, e As EventArgs) Handles cmdProductKeyInfo.Click
        DisplayProductKeyInfo = True
        ForceRegistrationForm = True
        frmSoftwareRegistrationForm1.ShowDialog()
        DisplayProductKeyInfo = False
    End Sub

    Private Sub cmdRevisions_Click(sender As Object, e As EventArgs) Handles cmdRevisions.Click
        frmRevisions.ShowDialog()
    End Sub

    Private Sub cmdUserLevels_Click(sender As Object, e As EventArgs) Handles cmdUserLevels.Click
        frmUserLevelDescriptions.ShowDialog()
    End Sub

    Private Sub cmdOK_Click(sender As Object, e As EventArgs) Handles cmdOK.Click
        Close()
    End Sub
End Class
