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

    ' Rule: a scrambled file (first line without "version") reads back the same as the plain one.
    <Fact>
    Public Sub AScrambledFileReadsTheSameAsThePlainOne()
        Modal.Reset()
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
        Modal.Reset()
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
