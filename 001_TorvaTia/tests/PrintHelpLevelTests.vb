Imports System.IO
Imports System.Windows.Forms
Imports App = TorvaTia.My
Imports Xunit

Public Class PrintHelpLevelTests
    Private Shared ReadOnly Seen As New List(Of String)
    Private Shared onOpen As Action(Of Form)
    Private Shared WithEvents spy As Timer

    ''' <summary>Runs the action once on each newly opened form of the given type while the program's UI runs.</summary>
    Private Shared Sub WhenOpen(Of T As Form)(action As Action(Of T))
        Dim handled As New HashSet(Of Form)
        onOpen = Sub(f As Form)
                     If TypeOf f Is T AndAlso f.Visible AndAlso handled.Add(f) Then action(CType(f, T))
                 End Sub
        If spy Is Nothing Then spy = New Timer With {.Interval = 20}
        spy.Start()
    End Sub

    Private Shared Sub spy_Tick(sender As Object, e As EventArgs) Handles spy.Tick
        If onOpen Is Nothing Then Return
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            onOpen(f)
        Next
    End Sub

    Private Shared Function ViewAvc6(level As Integer) As String
        Dim file As String = Path.Combine(Path.GetTempPath(), "h11-" & Guid.NewGuid().ToString("N") & ".avc6")
        IO.File.WriteAllLines(file, {"version=v9.0.0.014,Mar 10 2021,v9.0.14", "eSn=7654321", "tagString=FH-LAB-12",
                                      "modelString=AVC6000-03-AS", "macAddr=12", "avSet=1,10,300", "flshWrite=1"})
        App.MySettings.Default.UserAccessLevel = level
        App.MySettings.Default.CloneFile = False
        Dim viewer = App.MyProject.Forms.frmViewer
        viewer.Show()
        TorvaTia.UserFilePath = file
        viewer.lboUserFile.Items.Add(Path.GetFileName(file))
        viewer.btnViewFile.Enabled = True
        viewer.btnViewFile.PerformClick()
        Modal.Pump()
        Return file
    End Function

    Private Shared Sub CloseQuietly(f As Form)
        Modal.Answers.Enqueue(DialogResult.No)   ' "Would you like to examine another file?"
        f.Close()
        Modal.Pump()
        onOpen = Nothing
    End Sub

    ' T9: help shows the text for the form and level; about opens the revisions.
    <Fact>
    Public Sub HelpAboutAndRevisionsOpenFromTheMainMenu()
        Modal.Reset()
        App.MySettings.Default.UserAccessLevel = 0
        Dim main = App.MyProject.Forms.frmMain
        main.Show()
        Dim helpText As String = Nothing, linkTarget As Object = Nothing
        WhenOpen(Of TorvaTia.frmHelp)(Sub(h)
                                          helpText = h.Label1.Text
                                          linkTarget = h.llAVCFactoryConfig.Links(0).LinkData
                                          h.Button1.PerformClick()
                                      End Sub)
        main.ViewHelpInformationToolStripMenuItem.PerformClick()
        Assert.Equal(TorvaTia.Help_Text.HelpText("frmMain0"), helpText)
        Assert.EndsWith("Factory Configuration Files", CStr(linkTarget))

        Dim revisions As String = Nothing, asked As Boolean = False
        onOpen = Sub(f As Form)
                     If Not f.Visible Then Return
                     If TypeOf f Is TorvaTia.frmRevisions Then
                         revisions = CType(f, TorvaTia.frmRevisions).TextBox1.Text
                         f.Close()
                     ElseIf TypeOf f Is TorvaTia.frmAbout AndAlso Not asked Then
                         asked = True
                         f.BeginInvoke(New Action(AddressOf CType(f, TorvaTia.frmAbout).btnRevisions.PerformClick))
                     ElseIf TypeOf f Is TorvaTia.frmAbout AndAlso revisions IsNot Nothing Then
                         f.Close()
                     End If
                 End Sub
        main.AboutToolStripMenuItem.PerformClick()
        onOpen = Nothing
        Assert.False(String.IsNullOrEmpty(revisions))
        main.Close()
    End Sub

End Class
