Imports System.IO
Imports System.Windows.Forms
Imports App = TorvaTia.My
Imports Xunit

''' <summary>
''' Opens sample files the way a user does (main menu, browse, view), edits a box, saves into a new
''' file and opens that file again. It also covers the clone mode started from 002_LanteZo's check
''' file. xUnit makes a new instance per test, so the constructor resets shared settings and globals
''' and Dispose removes that test's folder. The assembly attribute in StartTests.vb keeps tests from
''' running in parallel over these shared settings and forms.
''' </summary>
Public Class ViewTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets a fresh folder, named with a GUID.
    ''' </summary>
    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "view-tests-" & Guid.NewGuid().ToString("N"))
    ' A controller and a transmitter as they save their configuration (made up).
    Private Shared ReadOnly Sample As String = String.Join(vbCrLf, {
        "version=v9.0.0.014,Mar 10 2021,v9.0.14",
        "cpuId=3A0F21C4",
        "cpuType=2",
        "bleConfig1=4211,0,0,30,60",
        "macAddr=12",
        "AimAccunetId=12",
        "BACnetFHSetpoint=0,Normal,0,0,0,0",
        "EnrgConsAlrm=1,0,1,1,95,35,50",
        "vavCfg= 0,set,100,200,1200",
        "vavCfg= 0,cfmalrm,10,10,200,1200,1",
        "vavCfg= 0,cfmdev,10,10,10,10,1",
        "vavCfg= 0,fvalrm,10,10,60,150,1",
        "vavCfg= 0,fvdev,10,10,10,10,1",
        "vavCfg= 0,sashalrm,10,10,0,18,1,0",
        "vavCfg= 1,set,80,150,1000",
        "vavCfg= 1,cfmalrm,10,10,150,1000,1",
        "vavCfg= 1,cfmdev,10,10,10,10,1",
        "vavCfg= 1,fvalrm,10,10,60,150,1",
        "vavCfg= 1,fvdev,10,10,10,10,1",
        "vavCfg= 1,sashalrm,10,10,0,18,1,0",
        "vavCfg= 2,set,60,150,900",
        "vavCfg= 2,cfmalrm,10,10,150,900,1",
        "vavCfg= 2,cfmdev,10,10,10,10,1",
        "vavCfg= 2,fvalrm,10,10,60,150,1",
        "vavCfg= 2,fvdev,10,10,10,10,1",
        "vavCfg= 2,sashalrm,10,10,0,18,1,0",
        "vavCfg= 3,set,100,200,1200",
        "vavCfg= 3,cfmalrm,10,10,200,1200,1",
        "vavCfg= 3,cfmdev,10,10,10,10,1",
        "vavCfg= 3,fvalrm,10,10,60,150,1",
        "vavCfg= 3,fvdev,10,10,10,10,1",
        "vavCfg= 3,sashalrm,10,10,0,18,1,0",
        "aoCfg=1,I4to20,0,0",
        "aoCfg=2,V0to10,0,0",
        "aoCfg=3,V0to10,0,0",
        "aoCfg=4,V0to10,0,0",
        "cfmCal=0,20,100,200,1000",
        "cfmCal=1,20,100,200,1000",
        "actCh=2",
        "fCut=3.0,3.0,5.0,5.0",
        "fArea=2.5",
        "flFact=1.000",
        "flUnits=0,0,0,0,0",
        "flPid=0.80,0.20,0.00,0,2,8,50",
        "lfecOn=1,1,0,0",
        "lfecOff=0,0,0,0",
        "adjCfm=1.000,1.000",
        "cavSet=300,500,800,1000",
        "avSet=1,10,300",
        "aiScale=1,10.0,2.500,0,0,10,100,1,0,0,0,0,0,0,10,100,0,10",
        "aiScale=2,10.0,2.500,0,0,10,100,0,0,0,0,0,0,0,10,100,0,10",
        "aiScale=3,10.0,2.500,0,0,10,100,0,0,0,0,0,0,0,10,100,0,10",
        "aiScale=4,10.0,2.500,0,0,10,100,2,0,0,0,0,0,0,10,100,0,10",
        "aoScale=1,1200,0,4,1200,20,0,1200",
        "aoScale=2,100,0,0,100,10,0,100",
        "aoScale=3,100,0,0,100,10,0,100",
        "aoScale=4,100,0,0,100,10,0,100",
        "flSafeSet=500",
        "maxCfm=1500,1500,0,0",
        "actLimit=0,100,10,30",
        "actOvr=0,50",
        "cfmAlrm=10,10,200,1200,0,1,0",
        "devAlrm=10,10,10,10,0,1,0",
        "cfmBiasSet=0",
        "vlvId=1,VLV-A101",
        "vlvId=2,VLV-B101",
        "cavSetName=0,Occupied",
        "cavSetName=1,Standby",
        "cavSetName=2,Night",
        "cavSetName=3,Purge",
        "tagString=FH-101",
        "modelString=AVC6000-E-STD",
        "mfrDate=1615334400",
        "lfecCut=1.5,2.0,1.5,2.0,10,5",
        "ftune=8,100",
        "bacBaud=38400,AVC-0012,Fume Hood 101",
        "bacDevId=12012",
        "doKiCal=0.05,0.10,1.00,0.30,5",
        "doKpCal=0.05,0.50,1.00,1.20,5",
        "sashDef=5.0,2.5,0.08,0.10,0,0,0,1.00,1,3900,200,0,0,1",
        "purgeCfg=0,0,1500,0",
        "diCfg=0,2,2,1,Door",
        "diCfg=1,2,2,0,0",
        "filtc=0.25,0.25,0.25,0.25,0.25,0.25,0",
        "doSet=0,20,60,15,120,0",
        "flshCnt=27",
        "eSn=1000123",
        "flshWrite=1"}) & vbCrLf
    ''' <summary>
    ''' Has fewer keys than Sample, in another order, with only two flUnits and filtc values. Like
    ''' Sample, it ends with CRLF.
    ''' </summary>
    Private Shared ReadOnly Transmitter As String = String.Join(vbCrLf, {
        "version=v8.1.0.001,Nov 02 2020,v8.1.1",
        "cpuId=5C21A0F7",
        "cpuType=1",
        "bleConfig1=3187,0,0,30,60",
        "AimAccunetId=7",
        "demoMode=0",
        "bacBaud=38400,GVX-0007,Exhaust Duct 7",
        "aoScale=1,2000,0,4,2000,20,0,2000",
        "adjCfm=1.000,1.000",
        "tagString=EX-07",
        "mfrDate=1604275200",
        "modelString=GARVIDEX6000-D-STD",
        "bacDevId=7007",
        "macAddr=7",
        "aoCfg=1,I4to20,0,0",
        "lfecCut=1.5,2.0,1.5,2.0,10,5",
        "actCh=2",
        "maxCfm=2000,2000,0,0",
        "lfecOff=0,0,0,0",
        "lfecOn=1,1,0,0",
        "flUnits=0,0",
        "fArea=3.0",
        "fCut=3.0,3.0,5.0,5.0",
        "cfmCal=0,20,150,200,1500",
        "cfmCal=1,20,150,200,1500",
        "ftune=8,100",
        "filtc=4,4",
        "flshCnt=12",
        "eSn=1000456",
        "flshWrite=1"}) & vbCrLf

    ''' <summary>
    ''' Clone mode, level and encryption live in shared settings and globals that earlier tests may
    ''' have changed. Each test therefore starts at level 1, without clone mode and with encryption
    ''' unchecked.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(dir)
        ' With this file present, frmViewer acts as a cloner (see the clone test below), so it is
        ' removed first.
        File.Delete(Path.Combine(Path.GetTempPath(), "CloneFileCheck.txt"))
        App.MySettings.Default.CloneFile = False
        TorvaTia.Globals.CloneFile = False
        TorvaTia.Globals.isCreatingCloneFile = False
        App.MySettings.Default.UserAccessLevel = 1
        App.MySettings.Default.EncryptOutputFile = CheckState.Unchecked
        Modal.Reset()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The delete is recursive, so the saved files inside the folder go with it.
        Directory.Delete(dir, True)
    End Sub

    Private Function Make(name As String, text As String) As String
        Dim p As String = Path.Combine(dir, name)
        File.WriteAllText(p, text)
        Return p
    End Function

    ' A saved file as the program reads it: scrambled when its first line lacks "version".
    Private Shared Function ReadBack(file As String) As List(Of String)
        ' Only the first line decides. If it holds version, the whole file is plain; otherwise
        ' every line is unscrambled.
        Dim lines As String() = IO.File.ReadAllLines(file)
        If lines(0).Contains("version") Then Return lines.ToList()
        Return lines.Select(Function(l) TorvaTia.SaveAndLoadFunctions.Unscramble(l)).ToList()
    End Function

    ' The main menu's view button, then frmViewer's browse and view buttons, as a user goes.
    Private Sub OpenThroughViewer(file As String)
        App.MyProject.Forms.frmMain.Show()
        App.MyProject.Forms.frmMain.btnViewFile.PerformClick()
        Dim viewer = App.MyProject.Forms.frmViewer
        ' The path is queued as a String. When browse opens the file dialog, Modal types the path
        ' into the dialog's file-name combo box and clicks Open.
        Modal.Answers.Enqueue(file)
        viewer.btnBrowseUser.PerformClick()
        ' Pumped so the dialog is answered and the list filled before view is clicked.
        Modal.Pump()
        viewer.btnViewFile.PerformClick()
        Modal.Pump()
    End Sub

    Private Sub CloseViewer(f As Form)
        Modal.Answers.Enqueue(DialogResult.No)   ' "examine another file?"
        f.Close()
        Modal.Pump()
    End Sub

    <Fact>
    Public Sub AnAvc6FileIsViewedEditedAndSavedIntoANewFile()
        Dim source As String = Make("hood.avc6", Sample)
        Dim saved As String = Path.Combine(dir, "hood2.avc6")
        OpenThroughViewer(source)
        Dim avc = App.MyProject.Forms.frmAVCViewer
        Assert.True(avc.Visible)
        Assert.Equal("FH-101", avc.tbAVC6_DevTagString.Text)
        ' The viewer shows this value in its own format. Getting the same text after the save and
        ' reload shows that the round trip keeps it.
        Assert.Equal("60.000", avc.tbAVC6_sashDefMaxVertWidthFt.Text)
        avc.tbAVC6_DevTagString.Text = "FH-909"
        Modal.Answers.Enqueue(saved)
        ' The queued path answers the save dialog, so the output goes to hood2.avc6.
        avc.btnCreateOutputFile.PerformClick()
        Modal.Pump()
        Assert.Contains("Configuration file updated successfully.", Modal.Messages)
        Dim lines = ReadBack(saved)
        Assert.Contains("tagString=FH-909", lines)
        ' These are lines the test did not edit; they must come back unchanged.
        Assert.Contains("cavSet=300,500,800,1000", lines)
        Assert.Contains("EnrgConsAlrm=1,0,1,1,95,35,50", lines)
        ' The save rewrites number fields: 5.0 and 0.10 come back as 5 and 0.1, while the 1.00
        ' field keeps its text.
        Assert.Contains("sashDef=5,2.5,0.08,0.1,0,0,0,1.00,1,3900,200,0,0,1", lines)
        CloseViewer(avc)
        OpenThroughViewer(saved)
        avc = App.MyProject.Forms.frmAVCViewer
        Assert.Equal("FH-909", avc.tbAVC6_DevTagString.Text)
        Assert.Equal("60.000", avc.tbAVC6_sashDefMaxVertWidthFt.Text)
        CloseViewer(avc)
    End Sub

    <Fact>
    Public Sub AGarvidex6FileIsViewedEditedAndSavedIntoANewFile()
        Dim source As String = Make("duct.garvidex6", Transmitter)
        Dim saved As String = Path.Combine(dir, "duct2.garvidex6")
        OpenThroughViewer(source)
        Dim gv = App.MyProject.Forms.frmGARVIDEXViewer
        Assert.True(gv.Visible)
        Assert.Equal("EX-07", gv.tbGARVIDEX6_DevTagString.Text)
        ' Only the first of the two maxCfm values changes, from 2000 to 2500.
        gv.tbGARVIDEX6_maxCfm1_2.Text = "2500"
        Modal.Answers.Enqueue(saved)
        gv.btnCreateOutputFile.PerformClick()
        Modal.Pump()
        Assert.Contains("Configuration file updated successfully.", Modal.Messages)
        ' Assert.Contains on a list needs an exact line. The source's maxCfm=2000,2000,0,0 must be
        ' saved with just two values, the first one edited.
        Assert.Contains("maxCfm=2500,2000", ReadBack(saved))
        CloseViewer(gv)
        OpenThroughViewer(saved)
        gv = App.MyProject.Forms.frmGARVIDEXViewer
        Assert.Equal("2500", gv.tbGARVIDEX6_maxCfm1_2.Text)
        Assert.Equal("EX-07", gv.tbGARVIDEX6_DevTagString.Text)
        CloseViewer(gv)
    End Sub

    ' At level 0, a .garvidex6 opens in the info viewer, and opens again after that viewer is closed.
    <Fact>
    Public Sub AGarvidex6FileOpensAgainAtLevelZero()
        ' Level 0 makes the viewer open frmGARVIDEXInfoViewer instead of the editor. The loop runs
        ' twice, so the second pass checks that the file opens again after the info viewer was
        ' closed.
        App.MySettings.Default.UserAccessLevel = 0
        Dim source As String = Make("duct.garvidex6", Transmitter)
        For i = 1 To 2
            OpenThroughViewer(source)
            Dim info = App.MyProject.Forms.frmGARVIDEXInfoViewer
            Assert.True(info.Visible)
            CloseViewer(info)
        Next
    End Sub

    ' The file is written from the AVR6 form's own boxes; the cavSet lines leave avSet's mode alone.
    <Fact>
    Public Sub AnAvr6FileIsViewedAndSavedFromItsOwnForm()
        ' The Sample text is used with the .avr6 extension, which sends it to frmAVR6Viewer.
        Dim source As String = Make("station.avr6", Sample)
        Dim saved As String = Path.Combine(dir, "station2.avr6")
        OpenThroughViewer(source)
        Dim avr = App.MyProject.Forms.frmAVR6Viewer
        Assert.True(avr.Visible)
        Assert.Equal("FH-101", avr.tbAVC6_DevTagString.Text)
        ' The mode comes from avSet=1,10,300, where it is the first value.
        Assert.Equal("1", avr.tbAVC6_avSet1_Mode.Text)
        ' In actLimit=0,100,10,30 the second value is the high limit, and 90 must replace just
        ' that field.
        avr.tbAVC6_actLimit_hi.Text = "90"
        Modal.Answers.Enqueue(saved)
        avr.btnCreateOutputFile.PerformClick()
        Modal.Pump()
        Assert.Contains("Configuration file updated successfully.", Modal.Messages)
        Dim lines = ReadBack(saved)
        Assert.Contains("actLimit=0,90,10,30", lines)
        Assert.Contains("tagString=FH-101", lines)
        ' The save must keep flshWrite=1 as the last line.
        Assert.Equal("flshWrite=1", lines.Last())
        CloseViewer(avr)
        OpenThroughViewer(saved)
        avr = App.MyProject.Forms.frmAVR6Viewer
        Assert.Equal("90", avr.tbAVC6_actLimit_hi.Text)
        ' The test never edited this value; it comes from maxCfm=1500,1500,0,0 and is read back
        ' from the saved file.
        Assert.Equal("1500", avr.tbAVC6_maxCfm1_2.Text)
        CloseViewer(avr)
    End Sub

    ' Starts the program as 002_LanteZo does, with the check file in the temp folder.
    Private Sub StartFromLanteZo(creatingCloneFile As Boolean)
        ' The check file has three lines: TRUE, 1 and the Boolean's own text, True or False. As
        ' the tests below show, True opens the cloner for the key template and False opens
        ' frmViewer for cloning.
        File.WriteAllText(Path.Combine(Path.GetTempPath(), "CloneFileCheck.txt"), "TRUE" & vbCrLf & "1" & vbCrLf & creatingCloneFile.ToString())
        ' Showing frmEula is how the program starts here. The tests below find frmViewer or
        ' frmAVCCloner open after it.
        App.MyProject.Forms.frmEula.Show()
        Modal.Pump()
    End Sub

    Private Sub EndCloneMode()
        ' Clone mode leaves the check file, the temp clone and the key template in the temp
        ' folder. All three are removed, and CloneFile is saved as False, so later tests and runs
        ' start normally.
        For Each name As String In {"CloneFileCheck.txt", "acfutmpclone.avc6c", "acfucloneparams.txt"}
            File.Delete(Path.Combine(Path.GetTempPath(), name))
        Next
        App.MySettings.Default.CloneFile = False
        App.MySettings.Default.Save()
    End Sub

    ' From 002_LanteZo's check file, frmViewer clones a file; unticked boxes leave their lines out.
    <Fact>
    Public Sub TheCheckFileFromLanteZoMakesTheTempCloneFileOfTheTickedLines()
        Dim tmpClone As String = Path.Combine(Path.GetTempPath(), "acfutmpclone.avc6c")
        ' Deleted first, so the file read below can only be the one this test made.
        File.Delete(tmpClone)
        Try
            StartFromLanteZo(False)
            Dim viewer = Application.OpenForms.OfType(Of TorvaTia.frmViewer)().Single()
            Assert.Equal("Clone Configuration", viewer.btnViewFile.Text)
            Modal.Answers.Enqueue(Make("hood.avc6", Sample))
            viewer.btnBrowseUser.PerformClick()
            Modal.Pump()
            viewer.btnViewFile.PerformClick()
            Modal.Pump()
            Dim cloner = Application.OpenForms.OfType(Of TorvaTia.frmAVCCloner)().Single()
            ' The test expects the cloner to be in Setpoint mode for this source.
            Assert.Equal("Setpoint", cloner.lblMode.Text)
            ' A click sets CheckState.
            cloner.cbdiCfg0.CheckState = CheckState.Unchecked
            cloner.cbPurgeCfg.CheckState = CheckState.Unchecked
            cloner.cbVavCfg3.CheckState = CheckState.Unchecked
            cloner.btnCreateFile.PerformClick()
            Modal.Pump()
            ' Creating the file must close the cloner.
            Assert.True(cloner.IsDisposed)
            ' The raw temp clone holds no version text, so it is scrambled; ReadBack then
            ' unscrambles it.
            Assert.DoesNotContain("version", File.ReadAllText(tmpClone))
            Dim lines = ReadBack(tmpClone)
            ' The clone's version line has a space after the equals sign, unlike the source line
            ' version=v9.0.0.014.
            Assert.Equal("version= v9.0.0.014,Mar 10 2021,v9.0.14", lines(0))
            Assert.Equal("flshWrite=1", lines.Last())
            ' Each unticked box drops its own lines: one diCfg 0 line, one purgeCfg line and the
            ' six vavCfg 3 lines (set, cfmalrm, cfmdev, fvalrm, fvdev, sashalrm). The expression
            ' works out to 47.
            Assert.Equal(54 - 1 - 1 - 6 + 1, lines.Count)
            Assert.DoesNotContain(lines, Function(l) l.StartsWith("diCfg=0,") OrElse l.StartsWith("purgeCfg=") OrElse l.StartsWith("vavCfg= 3,"))
            ' Lines of ticked boxes stay, including diCfg 1 next to the dropped diCfg 0.
            Assert.Contains("diCfg=1,2,2,0,0", lines)
            Assert.Contains("vavCfg= 0,set,100,200,1200", lines)
            Assert.Contains("actLimit=0,100,10,30", lines)
            Assert.Contains("sashDef=5,2.5,0.08,0.1,0,0,0,1.00,1,3900,200,0,0,1", lines)
        Finally
            EndCloneMode()
        End Try
    End Sub

    ' Rule: when 002_LanteZo asks for the key template, the cloner opens at once and writes the
    ' ticked keys in plain text; "select none" then ticking a box keeps the version line and that box's line.
    <Fact>
    Public Sub TheKeyTemplateHoldsOnlyTheTickedKeys()
        Dim params As String = Path.Combine(Path.GetTempPath(), "acfucloneparams.txt")
        File.Delete(params)
        Try
            ' Setting a My.Forms property to Nothing disposes the default instance, so the next
            ' access makes a new frmAVCViewer.
            App.MyProject.Forms.frmAVCViewer = Nothing
            ' True in the check file's third line asks for the key template, so the cloner opens
            ' at once, without a source file being chosen.
            StartFromLanteZo(True)
            Dim cloner = Application.OpenForms.OfType(Of TorvaTia.frmAVCCloner)().Single()
            ' Select none clears every box, and then only actLimit is ticked again.
            cloner.cbSelectNone.CheckState = CheckState.Checked
            cloner.cbActLimit.CheckState = CheckState.Checked
            cloner.btnCreateFile.PerformClick()
            Modal.Pump()
            ' Values are blanked but their commas kept, in plain text. The version line's three
            ' fields give version= ,, and actLimit's four values give actLimit=,,,.
            Assert.Equal({"version= ,,", "actLimit=,,,"}, File.ReadAllLines(params))
        Finally
            EndCloneMode()
        End Try
    End Sub

    ' Rule: a scrambled file (first line without "version") reads back the same as the plain one.
    <Fact>
    Public Sub AScrambledFileReadsTheSameAsThePlainOne()
        ' RemoveEmptyEntries drops the empty piece after Sample's final CRLF, so each scrambled
        ' line comes from a real line.
        Dim scrambled As String = String.Join(vbCrLf, Sample.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) TorvaTia.SaveAndLoadFunctions.Scramble(l)))
        Assert.DoesNotContain("version", scrambled)
        TorvaTia.Globals.UserFilePath = Make("hood.avc6", scrambled)
        ' Calling the loader directly skips frmViewer. It reads Globals.UserFilePath and fills
        ' frmAVCViewer.
        TorvaTia.SaveAndLoadFunctions.AVCLoadViewer()
        Dim avc = App.MyProject.Forms.frmAVCViewer
        Assert.Equal("FH-101", avc.tbAVC6_DevTagString.Text)
        ' Only the first comma-separated field of the version line is shown.
        Assert.Equal("v9.0.0.014", avc.tbAVC6_TransmitterVersion.Text)
        Assert.Equal("Door", avc.tbAVC6_diCfg0LcdMessage.Text)
        ' The round trip is also checked on the empty string and on text with equals signs, commas
        ' and dots.
        For Each s As String In {"", "a", "tagString=FH-101", "sashDef=5.0,2.5"}
            Assert.Equal(s, TorvaTia.SaveAndLoadFunctions.Unscramble(TorvaTia.SaveAndLoadFunctions.Scramble(s)))
        Next
        avc.Dispose()
    End Sub

    ' Rule: a dropped file of the wrong kind gets the viewer's own message and is not listed.
    <Fact>
    Public Sub AFileOfTheWrongKindIsRefused()
        Dim viewer = App.MyProject.Forms.frmViewer
        viewer.Show()
        viewer.lboUserFile.Items.Clear()
        ' A FileDrop data object holding one .txt path, as a real drop would pass it.
        Dim data As New DataObject(DataFormats.FileDrop, New String() {Make("notes.txt", "x")})
        Dim drop As New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
        ' No real drag can be performed in a test, so the private DragDrop handler is called
        ' through reflection with the list box as sender.
        viewer.GetType().GetMethod("lboUserFile_DragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(viewer, {viewer.lboUserFile, drop})
        Modal.Pump()
        Assert.Contains("Files being converted can only have a .avc6 or .garvidex6 extension.", Modal.Messages)
        ' The refused file must not be added to the list, which was emptied first.
        Assert.Empty(viewer.lboUserFile.Items)
        viewer.Dispose()
    End Sub
End Class
