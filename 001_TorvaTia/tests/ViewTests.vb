Imports System.IO
Imports System.Windows.Forms
Imports App = TorvaTia.My
Imports Xunit

Public Class ViewTests
    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "h10view-" & Guid.NewGuid().ToString("N"))
    Private Shared ReadOnly Sample As String = "version=v9.0.0.014,Mar 10 2021,v9.0.14" & vbCrLf &
        "cpuId=3A0F21C4" & vbCrLf & "cpuType=2" & vbCrLf & "bleConfig1=4211,0,0,30,60" & vbCrLf &
        "macAddr=12" & vbCrLf & "AimAccunetId=7" & vbCrLf & "tagString=HOOD-1" & vbCrLf & "modelString=AVC6-1-2" & vbCrLf &
        "maxCfm=1500,1500" & vbCrLf & "avSet=1,10,300" & vbCrLf & "actLimit=5,95,10,30" & vbCrLf &
        "diCfg=0,1,2,1,Door" & vbCrLf & "purgeCfg=1,2,900,0" & vbCrLf &
        "sashDef=5.0,2.5,0.08,0.10,0,0,0,1.00,1,3900,200,0,0,1" & vbCrLf & "eSn=778899" & vbCrLf & "flshWrite=1" & vbCrLf

    Public Sub New()
        Directory.CreateDirectory(dir)
        File.Delete(Path.Combine(Path.GetTempPath(), "CloneFileCheck.txt"))
        App.MySettings.Default.CloneFile = False
        TorvaTia.Globals.CloneFile = False
        TorvaTia.Globals.isCreatingCloneFile = False
        App.MySettings.Default.UserAccessLevel = 1
        App.MySettings.Default.EncryptOutputFile = CheckState.Unchecked
        Modal.Reset()
    End Sub

    Private Function Make(name As String, text As String) As String
        Dim p As String = Path.Combine(dir, name)
        File.WriteAllText(p, text)
        Return p
    End Function

    ' The main menu's view button, then frmViewer's browse and view buttons, as a user goes.
    Private Sub OpenThroughViewer(file As String)
        App.MyProject.Forms.frmMain.Show()
        App.MyProject.Forms.frmMain.btnViewFile.PerformClick()
        Dim viewer = App.MyProject.Forms.frmViewer
        Modal.Answers.Enqueue(file)
        viewer.btnBrowseUser.PerformClick()
        Modal.Pump()
        viewer.btnViewFile.PerformClick()
        Modal.Pump()
    End Sub

    Private Sub CloseViewer(f As Form)
        Modal.Answers.Enqueue(DialogResult.No)   ' "examine another file?"
        f.Close()
        Modal.Pump()
    End Sub

    ' T4
    <Fact>
    Public Sub AnAvc6FileIsViewedEditedAndSavedIntoANewFile()
        Dim source As String = Make("hood.avc6", Sample)
        Dim saved As String = Path.Combine(dir, "hood2.avc6")
        OpenThroughViewer(source)
        Dim avc = App.MyProject.Forms.frmAVCViewer
        Assert.True(avc.Visible)
        Assert.Equal("HOOD-1", avc.tbAVC6_DevTagString.Text)
        Assert.Equal("60.000", avc.tbAVC6_sashDefMaxVertWidthFt.Text)
        avc.tbAVC6_DevTagString.Text = "HOOD-9"
        Modal.Answers.Enqueue(saved)
        avc.btnCreateOutputFile.PerformClick()
        Modal.Pump()
        Assert.Contains("Configuration file updated successfully.", Modal.Messages)
        Dim lines As String() = File.ReadAllLines(saved)
        Assert.Contains("tagString=HOOD-9", lines)
        Assert.Contains("sashDef=5,2.5,0.08,0.1,0,0,0,1.00,1,3900,200,0,0,1", lines)
        CloseViewer(avc)
        OpenThroughViewer(saved)
        avc = App.MyProject.Forms.frmAVCViewer
        Assert.Equal("HOOD-9", avc.tbAVC6_DevTagString.Text)
        Assert.Equal("60.000", avc.tbAVC6_sashDefMaxVertWidthFt.Text)
        CloseViewer(avc)
    End Sub

    ' T5
    <Fact>
    Public Sub AGarvidex6FileIsViewedEditedAndSavedIntoANewFile()
        Dim source As String = Make("duct.garvidex6", "version=v8.1.0.001,Nov 02 2020,v8.1.1" & vbCrLf & "cpuId=5C21A0F7" & vbCrLf &
                                    "tagString=DUCT-1" & vbCrLf & "maxCfm=2000,2000" & vbCrLf & "flshWrite=1" & vbCrLf)
        Dim saved As String = Path.Combine(dir, "duct2.garvidex6")
        OpenThroughViewer(source)
        Dim gv = App.MyProject.Forms.frmGARVIDEXViewer
        Assert.True(gv.Visible)
        Assert.Equal("DUCT-1", gv.tbGARVIDEX6_DevTagString.Text)
        gv.tbGARVIDEX6_maxCfm1_2.Text = "2500"
        Modal.Answers.Enqueue(saved)
        gv.btnCreateOutputFile.PerformClick()
        Modal.Pump()
        Assert.Contains("maxCfm=2500,2000", File.ReadAllLines(saved))
        CloseViewer(gv)
        OpenThroughViewer(saved)
        gv = App.MyProject.Forms.frmGARVIDEXViewer
        Assert.Equal("2500", gv.tbGARVIDEX6_maxCfm1_2.Text)
        Assert.Equal("DUCT-1", gv.tbGARVIDEX6_DevTagString.Text)
        CloseViewer(gv)
    End Sub

    ' T6
    <Fact>
    Public Sub AnAvr6FileIsViewedAndSavedFromItsOwnForm()
        Dim source As String = Make("station.avr6", Sample)
        Dim saved As String = Path.Combine(dir, "station2.avr6")
        OpenThroughViewer(source)
        Dim avr = App.MyProject.Forms.frmAVR6Viewer
        Assert.True(avr.Visible)
        Assert.Equal("HOOD-1", avr.tbAVC6_DevTagString.Text)
        avr.tbAVC6_actLimit_hi.Text = "90"
        Modal.Answers.Enqueue(saved)
        avr.btnCreateOutputFile.PerformClick()
        Modal.Pump()
        Dim lines As String() = File.ReadAllLines(saved)
        Assert.Contains("actLimit=5,90,10,30", lines)
        Assert.Contains("tagString=HOOD-1", lines)
        Assert.Equal("flshWrite=1", lines.Last())
        CloseViewer(avr)
        OpenThroughViewer(saved)
        avr = App.MyProject.Forms.frmAVR6Viewer
        Assert.Equal("90", avr.tbAVC6_actLimit_hi.Text)
        Assert.Equal("1500", avr.tbAVC6_maxCfm1_2.Text)
        CloseViewer(avr)
    End Sub

    ' T8: the Clone button of the AVC6 viewer; unticked boxes leave their lines out.
    <Fact>
    Public Sub TheClonerWritesOnlyTheTickedLinesScrambled()
        Dim cloneFile As String = Path.Combine(dir, "hood.avc6c")
        OpenThroughViewer(Make("hood.avc6", Sample))
        Dim avc = App.MyProject.Forms.frmAVCViewer
        Dim driver As New Timer With {.Interval = 200}
        AddHandler driver.Tick,
            Sub()
                Dim cloner = Application.OpenForms.OfType(Of TorvaTia.frmAVCCloner)().FirstOrDefault()
                If cloner Is Nothing OrElse Not cloner.Visible Then Return
                driver.Stop()
                cloner.cbdiCfg0.Checked = False
                cloner.cbPurgeCfg.Checked = False
                cloner.cbVavCfg3.Checked = False
                Modal.Answers.Enqueue(cloneFile)
                cloner.btnCreateFile.PerformClick()
                cloner.Close()
            End Sub
        driver.Start()
        avc.Button1.PerformClick()
        Modal.Pump()
        Assert.Contains("Clone file created successfully!", Modal.Messages)
        Dim lines = File.ReadAllLines(cloneFile).Select(Function(l) TorvaTia.SaveAndLoadFunctions.Unscramble(l)).ToList()
        Assert.Equal("version= v9.0.0.014,Mar 10 2021,v9.0.14", lines(0))
        Assert.Equal("flshWrite=1", lines.Last())
        Assert.Equal(54 - 1 - 1 - 6 + 1, lines.Count)
        Assert.DoesNotContain(lines, Function(l) l.StartsWith("diCfg=0,") OrElse l.StartsWith("purgeCfg=") OrElse l.StartsWith("vavCfg= 3,"))
        Assert.Contains("diCfg=1,,,,", lines)
        Assert.Contains("actLimit=5,95,10,30", lines)
        Assert.Contains("sashDef=5,2.5,0.08,0.1,0,0,0,1.00,1,3900,200,0,0,1", lines)
        CloseViewer(avc)
    End Sub

    ' T8 from 002_LanteZo: the check file in the temp folder puts the program in clone mode.
    <Fact>
    Public Sub TheCheckFileFromLanteZoMakesTheTempCloneFile()
        Dim temp As String = Path.GetTempPath()
        Dim tmpClone As String = Path.Combine(temp, "acfutmpclone.avc6c")
        File.Delete(tmpClone)
        File.WriteAllText(Path.Combine(temp, "CloneFileCheck.txt"), "TRUE" & vbCrLf & "1" & vbCrLf & "False")
        Try
            App.MyProject.Forms.frmEula.Show()
            Modal.Pump()
            Dim viewer = App.MyProject.Forms.frmViewer
            Assert.True(viewer.Visible)
            Assert.Equal("Clone Configuration", viewer.btnViewFile.Text)
            Modal.Answers.Enqueue(Make("hood.avc6", Sample))
            viewer.btnBrowseUser.PerformClick()
            Modal.Pump()
            viewer.btnViewFile.PerformClick()
            Modal.Pump()
            Dim cloner = Application.OpenForms.OfType(Of TorvaTia.frmAVCCloner)().Single()
            cloner.btnCreateFile.PerformClick()
            Modal.Pump()
            Assert.True(cloner.IsDisposed)
            Dim lines = File.ReadAllLines(tmpClone).Select(Function(l) TorvaTia.SaveAndLoadFunctions.Unscramble(l)).ToList()
            Assert.Equal("version= v9.0.0.014,Mar 10 2021,v9.0.14", lines(0))
            Assert.Equal(55, lines.Count)
        Finally
            File.Delete(Path.Combine(temp, "CloneFileCheck.txt"))
            File.Delete(tmpClone)
        End Try
    End Sub

    ' Rule: a scrambled file (first line without "version") reads back the same as the plain one.
    <Fact>
    Public Sub AScrambledFileReadsTheSameAsThePlainOne()
        Dim scrambled As String = String.Join(vbCrLf, Sample.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) TorvaTia.SaveAndLoadFunctions.Scramble(l)))
        Assert.DoesNotContain("version", scrambled)
        Dim p As String = Make("hood.avc6", scrambled)
        File.WriteAllText(p, scrambled)
        TorvaTia.Globals.UserFilePath = p
        TorvaTia.SaveAndLoadFunctions.AVCLoadViewer()
        Dim avc = App.MyProject.Forms.frmAVCViewer
        Assert.Equal("HOOD-1", avc.tbAVC6_DevTagString.Text)
        Assert.Equal("v9.0.0.014", avc.tbAVC6_TransmitterVersion.Text)
        Assert.Equal("Door", avc.tbAVC6_diCfg0LcdMessage.Text)
        For Each s As String In {"", "a", "tagString=HOOD-1", "sashDef=5.0,2.5"}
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
        Dim data As New DataObject(DataFormats.FileDrop, New String() {Make("notes.txt", "x")})
        Dim drop As New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
        viewer.GetType().GetMethod("lboUserFile_DragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(viewer, {viewer.lboUserFile, drop})
        Modal.Pump()
        Assert.Contains("Files being converted can only have a .avc6 or .garvidex6 extension.", Modal.Messages)
        Assert.Empty(viewer.lboUserFile.Items)
        viewer.Dispose()
    End Sub
End Class
