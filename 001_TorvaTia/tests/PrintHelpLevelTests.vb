Imports System.IO
Imports System.Windows.Forms
Imports App = TorvaTia.My
Imports Xunit

''' <summary>
''' Drives the viewers and the print, help, about and user-level menus through their own controls.
''' Modal answers message and input boxes, and the spy timer acts on forms that open while a click
''' is still running. Each test sets the access level in the shared settings before it opens a form,
''' and closes the viewer it opened with CloseQuietly.
''' </summary>
Public Class PrintHelpLevelTests
    ''' <summary>
    ''' Holds text captured from frmAVCPrint by WhenOpen actions. Each test clears it before use.
    ''' </summary>
    Private Shared ReadOnly Seen As New List(Of String)
    Private Shared onOpen As Action(Of Form)
    ''' <summary>
    ''' Created once and shared by all tests. As a Windows Forms timer it ticks only while messages
    ''' are pumped, for example in Modal.Pump or inside a modal dialog's loop.
    ''' </summary>
    Private Shared WithEvents spy As Timer

    ''' <summary>Runs the action once on each newly opened form of the given type while the program's UI runs.</summary>
    Private Shared Sub WhenOpen(Of T As Form)(action As Action(Of T))
        ' One set per WhenOpen call. HashSet.Add returns False for a form already seen, so the
        ' action runs once per form instance even though the timer checks every 20 ms; a new
        ' WhenOpen call replaces onOpen and starts with an empty set.
        Dim handled As New HashSet(Of Form)
        onOpen = Sub(f As Form)
                     If TypeOf f Is T AndAlso f.Visible AndAlso handled.Add(f) Then action(CType(f, T))
                 End Sub
        If spy Is Nothing Then spy = New Timer With {.Interval = 20}
        spy.Start()
    End Sub

    Private Shared Sub spy_Tick(sender As Object, e As EventArgs) Handles spy.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            ' On each tick, a visible modal common dialog titled Print gets its OK button clicked,
            ' before any onOpen action runs.
            If f.Modal AndAlso f.Visible AndAlso f.Text = "Print" AndAlso f.GetType().FullName.Contains("CommonDialog") Then
                CType(Modal.Find(f, Function(c) TypeOf c Is Button AndAlso c.Text = "OK"), Button).PerformClick()
            End If
        Next
        If onOpen Is Nothing Then Return
        ' The open forms are copied to a list first because an action may close forms, which
        ' changes Application.OpenForms during the loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            onOpen(f)
        Next
    End Sub

    Private Shared Function ViewAvc6(level As Integer, Optional extension As String = ".avc6") As String
        ' Each call gets its own temp name. The extension picks the viewer: .avr6 opens
        ' frmAVR6Viewer in the test below.
        Dim file As String = Path.Combine(Path.GetTempPath(), "print-tests-" & Guid.NewGuid().ToString("N") & extension)
        Dim given As String() = {"eSn=7654321", "tagString=FH-LAB-12", "modelString=AVC6000-03-AS", "mfrDate=1615334400", "avSet=1,10,300"}
        ' Each template line is trimmed, because splitting on CR alone leaves the LF at the start
        ' of the next line. A line whose key matches a given entry is replaced by that entry, so a
        ' template line starting with eSn= becomes eSn=7654321.
        IO.File.WriteAllLines(file, TorvaTia.My.Resources.AVC6000_Default.Split(ChrW(13)).Select(
            Function(l) If(given.FirstOrDefault(Function(g) l.Trim().StartsWith(g.Split("="c)(0) & "=")), l.Trim())))
        ' Level and CloneFile are set before the view click, so the viewers it opens see these
        ' values.
        App.MySettings.Default.UserAccessLevel = level
        App.MySettings.Default.CloneFile = False
        Dim viewer = App.MyProject.Forms.frmViewer
        viewer.Show()
        TorvaTia.UserFilePath = file
        viewer.lboUserFile.Items.Add(Path.GetFileName(file))
        ' The list entry is added directly instead of by browsing. PerformClick does nothing on a
        ' disabled button, so the button is enabled here.
        viewer.btnViewFile.Enabled = True
        viewer.btnViewFile.PerformClick()
        Modal.Pump()
        Return file
    End Function

    Private Shared Sub CloseQuietly(f As Form)
        ' Queued before Close because closing a viewer asks this question, and Modal answers only
        ' from its queue or its default.
        Modal.Answers.Enqueue(DialogResult.No)   ' "Would you like to examine another file?"
        f.Close()
        Modal.Pump()
        ' Cleared so that later spy ticks do not run this test's action on other tests' forms.
        onOpen = Nothing
    End Sub

    ' The print choices fill frmAVCPrint from the viewer and show it in a print preview.
    <Fact>
    Public Sub PrintChoicesShowTheFilledPageInAPreview()
        Modal.Reset()
        Seen.Clear()
        ViewAvc6(1)
        Dim view = App.MyProject.Forms.frmAVCViewer
        Assert.True(view.Visible)
        ' Records the serial, the tag and the identification group box's location, which
        ' Point.ToString writes as {X=10,Y=10}.
        WhenOpen(Of TorvaTia.frmAVCPrint)(Sub(p) Seen.Add(p.tbAVC6_ElecSerialNumber.Text & "|" & p.tbAVC6_DevTagString.Text & "|" & p.gbIdentification.Location.ToString()))
        view.tcAVC6.SelectedTab = view.tpAVC6_ID
        view.CurrentPageToolStripMenuItem.PerformClick()
        Modal.Pump()
        Assert.Contains("7654321|FH-LAB-12|{X=10,Y=10}", Seen)
        ' For a print preview window Modal records its title instead of a message text, so either
        ' form of the text counts.
        Assert.Contains(Modal.Messages, Function(m) m.Contains("Print") OrElse m.Contains("preview"))

        Seen.Clear()
        Dim summary As String = Nothing
        ' The lambda captures summary. The check below looks for the serial as a substring of the
        ' two labels joined.
        WhenOpen(Of TorvaTia.frmAVCPrint)(Sub(p) summary = p.lblFHEsn.Text & p.lblSPEsn.Text)
        view.ConfigurationSummaryToolStripMenuItem.PerformClick()
        Modal.Pump()
        Assert.Contains("7654321", summary)
        CloseQuietly(view)
    End Sub

    ' For .avr6 files: the AVR6 viewer's configuration summary fills frmAVCPrint from the AVR6 viewer.
    <Fact>
    Public Sub Avr6ViewerPrintsTheSummaryWithItsOwnValues()
        Modal.Reset()
        ViewAvc6(1, ".avr6")
        Dim view = App.MyProject.Forms.frmAVR6Viewer
        Assert.True(view.Visible)
        Dim summary As New List(Of String)
        WhenOpen(Of TorvaTia.frmAVCPrint)(Sub(p) summary.Add(p.lblSPEsn.Text & "|" & p.lblSPModelNumber.Text & "|" & p.lblSPDateOfMfg.Text))
        view.ConfigurationSummaryToolStripMenuItem.PerformClick()
        Modal.Pump()
        ' The expected date comes from the program's own conversion, so the check does not depend
        ' on date format or time zone.
        Assert.Contains("7654321|AVC6000-03-AS|" & TorvaTia.UnixTimestampToDateTime("1615334400"), summary)
        CloseQuietly(view)
    End Sub

    ' Help shows the text for the form and level; about opens the revisions.
    <Fact>
    Public Sub HelpAboutAndRevisionsOpenFromTheMainMenu()
        Modal.Reset()
        App.MySettings.Default.UserAccessLevel = 0
        Dim main = App.MyProject.Forms.frmMain
        main.Show()
        Dim helpText As String = Nothing, linkTarget As Object = Nothing
        ' No Pump follows the menu click, so the test expects this handler to have run and clicked
        ' Button1 before PerformClick returns.
        WhenOpen(Of TorvaTia.frmHelp)(Sub(h)
                                          helpText = h.Label1.Text
                                          linkTarget = h.llAVCFactoryConfig.Links(0).LinkData
                                          h.Button1.PerformClick()
                                      End Sub)
        main.ViewHelpInformationToolStripMenuItem.PerformClick()
        ' Help text is looked up by form name and level: frmMain at level 0 uses the key frmMain0.
        Assert.Equal(TorvaTia.Help_Text.HelpText("frmMain0"), helpText)
        Assert.EndsWith("Factory Configuration Files", CStr(linkTarget))

        Dim revisions As String = Nothing, asked As Boolean = False
        ' Set directly instead of through WhenOpen, so it runs on every tick for every visible
        ' form. The asked flag keeps the revisions button from being clicked more than once.
        onOpen = Sub(f As Form)
                     If Not f.Visible Then Return
                     If TypeOf f Is TorvaTia.frmRevisions Then
                         revisions = CType(f, TorvaTia.frmRevisions).TextBox1.Text
                         f.Close()
                     ElseIf TypeOf f Is TorvaTia.frmAbout AndAlso Not asked Then
                         asked = True
                         ' BeginInvoke posts the click to the message queue, so it runs after this
                         ' tick handler returns rather than inside it.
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

    ' At level 1 the User Level menu sets the level, and the viewer then lets the user edit nothing.
    <Fact>
    Public Sub UserLevelMenuChangesWhatTheViewerLetsTheUserEdit()
        Modal.Reset()
        App.MySettings.Default.UserAccessLevel = 1
        Dim main = App.MyProject.Forms.frmMain
        main.Show()
        Assert.True(main.UserLevelToolStripMenuItem.Visible)
        ' A String answer makes Modal type 2 into the input box's first editable text box and
        ' click its OK button.
        Modal.Answers.Enqueue("2")
        main.UserLevelToolStripMenuItem.PerformClick()
        Assert.Equal(2, App.MySettings.Default.UserAccessLevel)
        ' The menu is visible at level 1 and hidden once the level has become 2.
        Assert.False(main.UserLevelToolStripMenuItem.Visible)
        main.Close()

        ViewAvc6(2)
        Dim view = App.MyProject.Forms.frmAVCViewer
        Assert.True(view.tbAVC6_DevTagString.ReadOnly)
        Assert.False(view.btnCreateOutputFile.Visible)
        CloseQuietly(view)
    End Sub

    ' Level rules: level 1 may edit everything; level 0 gets the info viewer and scrambled output.
    <Fact>
    Public Sub LevelsDecideEditingAndForceScrambledOutputAtZero()
        Modal.Reset()
        ViewAvc6(1)
        Dim view = App.MyProject.Forms.frmAVCViewer
        Assert.False(view.tbAVC6_DevTagString.ReadOnly)
        Assert.True(view.btnCreateOutputFile.Visible)
        Assert.True(view.cbEncryptOutputFile.Visible AndAlso view.cbEncryptOutputFile.Enabled)
        CloseQuietly(view)

        ' Unchecked first, so the Checked value read below must have been written by opening the
        ' file at level 0.
        App.MySettings.Default.EncryptOutputFile = CheckState.Unchecked
        ViewAvc6(0)
        Dim info = App.MyProject.Forms.frmAVCInfoViewer
        Assert.True(info.Visible)
        Assert.Equal(CheckState.Checked, App.MySettings.Default.EncryptOutputFile)
        Assert.False(App.MyProject.Forms.frmAVCViewer.cbEncryptOutputFile.Enabled)
        CloseQuietly(info)
    End Sub
End Class
