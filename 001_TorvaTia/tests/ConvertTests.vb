Imports System.IO
Imports System.Windows.Forms
Imports App = TorvaTia.My
Imports Xunit

Public Class ConvertTests
    Implements IDisposable

    ''' <summary>
    ''' Each test object gets a fresh folder under the temp path. xUnit builds a new instance for
    ''' every test, so tests never share input or output files, and Dispose deletes the folder.
    ''' </summary>
    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "convert-tests-" & Guid.NewGuid().ToString("N"))

    ''' <summary>
    ''' An AVC5-era input. It holds fields the AVC test expects to pass through, plus baPoll, eSn,
    ''' modelString and the version line, which the conversion changes.
    ''' </summary>
    Private Const AvcInput As String =
        "version= v5.2.0,Mar 03 2012,5.2" & vbCrLf &
        "cpuId=1234" & vbCrLf &
        "cpuType=7" & vbCrLf &
        "baPoll=55" & vbCrLf &
        "tagString=Lab 12" & vbCrLf &
        "modelString=AVC5/1A001A001-001-400" & vbCrLf &
        "mfrDate=1330000000" & vbCrLf &
        "bacDevId=4321" & vbCrLf &
        "actCh=2" & vbCrLf &
        "aiScale=1,10,5,0.1,0.2,9.8,9.9,1,0,0,0,0,0.7,0.3,9.5,9.6,0,10" & vbCrLf &
        "EnrgConsAlrm=1,2,3,4,5,6,7" & vbCrLf &
        "sashDef=5,6,0.5,0.25,3,2.5,1,0,1,100,10,200,20" & vbCrLf &
        "maxCfm=800,900" & vbCrLf &
        "fArea=1.5" & vbCrLf &
        "bacBaud=76800,Hood 3,Fume hood" & vbCrLf &
        "vlvId= 1,Supply" & vbCrLf &
        "cavSet=120,240,360,480" & vbCrLf &
        "doKpCal=11,21,31,41,51" & vbCrLf &
        "doKiCal=12,22,32,42,52" & vbCrLf &
        "adjCfm=0,1.05" & vbCrLf &
        "cavSetName=0,Occupied" & vbCrLf &
        "flshCnt=12" & vbCrLf &
        "eSn=9876" & vbCrLf

    ''' <summary>
    ''' A GARVIDEX input whose fields mostly pass through. cfmCal appears twice, one line per
    ''' indexed row, and both rows must survive.
    ''' </summary>
    Private Const GarvidexInput As String =
        "version= v8.0.3,Feb 02 2011,8.0" & vbCrLf &
        "cpuId=77" & vbCrLf &
        "cpuType=3" & vbCrLf &
        "macAddr=42" & vbCrLf &
        "tagString=Duct 7" & vbCrLf &
        "modelString=Duct sensor 7" & vbCrLf &
        "mfrDate=1300000000" & vbCrLf &
        "bacDevId=1234" & vbCrLf &
        "actCh=4" & vbCrLf &
        "aoScale=1,10,0.1,0.2,9.8,9.9,0,10" & vbCrLf &
        "aoCfg=1,2,3,4" & vbCrLf &
        "lfecCut=1,2,3,4,5,6" & vbCrLf &
        "lfecOn=1,2,3,4" & vbCrLf &
        "lfecOff=5,6,7,8" & vbCrLf &
        "adjCfm=1.5,2.5" & vbCrLf &
        "cfmCal=0,10,100,50,500" & vbCrLf &
        "cfmCal=1,11,110,55,550" & vbCrLf &
        "maxCfm=1500,1600" & vbCrLf &
        "fArea=2.25" & vbCrLf &
        "fCut=0.4,0.6,12,14" & vbCrLf &
        "filtc=3,4" & vbCrLf &
        "flUnits=1,2" & vbCrLf &
        "ftune=7,8" & vbCrLf &
        "bacBaud=19200,Trans 1,Duct transmitter" & vbCrLf &
        "flshCnt=9" & vbCrLf &
        "eSn=5555" & vbCrLf

    Public Sub New()
        Directory.CreateDirectory(dir)
        ' Mono's file dialogs fall back to the desktop folder when the program's folder is absent.
        Directory.CreateDirectory(Path.Combine(Environment.GetEnvironmentVariable("HOME"), "Desktop"))
        ' Resets the Modal helper whose Answers and Messages the tests use, so each test starts
        ' with its own queue and list.
        Modal.Reset()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Modal.Answers.Enqueue(DialogResult.No)   ' "examine another file?" when a converter window closes
        ' The open forms are copied to a list first, since closing a form removes it from
        ' Application.OpenForms while the loop runs.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        ' Pump lets the closes, and any prompts they raise, finish before the default instances
        ' are dropped.
        Modal.Pump()
        ' Setting a My.Forms default instance to Nothing disposes it. The next test's first access
        ' then creates a fresh form instead of one holding this test's state.
        App.MyProject.Forms.frmAVCConverter = Nothing
        App.MyProject.Forms.frmGARVIDEXConverter = Nothing
        App.MyProject.Forms.frmAVCUserInfo = Nothing
        App.MyProject.Forms.frmGARVIDEXUserInfo = Nothing
        App.MyProject.Forms.frmConverter = Nothing
        ' Deleted recursively, together with any outputs the test wrote.
        Directory.Delete(dir, True)
    End Sub

    Private Function MakeFile(name As String, text As String) As String
        Dim p As String = Path.Combine(dir, name)
        File.WriteAllText(p, text)
        Return p
    End Function

    ' Opens frmConverter, picks the user file (and the factory file) with the browse buttons, and clicks Update.
    Private Function UpdateFile(userFile As String, Optional factoryFile As String = Nothing) As frmConverter
        ' Uses the default instance, so later lookups through App.MyProject.Forms see the same
        ' form.
        Dim conv = App.MyProject.Forms.frmConverter
        conv.Show()
        ' Each answer is queued before the click that opens its file dialog, in the order the
        ' dialogs appear: the user file first, then the factory file.
        Modal.Answers.Enqueue(userFile)
        conv.btnBrowseUser.PerformClick()
        If factoryFile IsNot Nothing Then
            Modal.Answers.Enqueue(factoryFile)
            conv.btnBrowseFactory.PerformClick()
        End If
        conv.btnUpdateFile.PerformClick()
        ' Pump runs pending window messages so the update, and any form switch it makes, completes
        ' before the test inspects state.
        Modal.Pump()
        Return conv
    End Function

    Private Shared Function ReadOutput(p As String) As List(Of String)
        Dim lines As New List(Of String)
        ' FreeFile picks an unused file number, and FileClose releases it after reading.
        Dim n As Integer = FreeFile()
        FileOpen(n, p, OpenMode.Input)
        Dim scrambled As Boolean = False
        While Not EOF(n)
            Dim line As String = LineInput(n)
            ' Only the first line decides. A plain file starts with its version line, so a first
            ' line without version marks the whole file as scrambled, and every line, the first
            ' included, goes through Unscramble.
            If lines.Count = 0 AndAlso Not line.Contains("version") Then scrambled = True
            lines.Add(If(scrambled, TorvaTia.SaveAndLoadFunctions.Unscramble(line), line))
        End While
        FileClose(n)
        Return lines
    End Function

    ' A level-1 user updates an .avc file into a plain .avc6 file through frmAVCConverter (every aiScale and Ki/Kp calibration field keeps the user's value).
    <Fact>
    Public Sub AvcFileBecomesAvc6File()
        ' The access level is a user setting shared by the whole program. Each test sets it first
        ' because the form chosen after the update, and its pages, depend on it.
        App.MySettings.Default.UserAccessLevel = 1
        Dim conv = UpdateFile(MakeFile("lab.avc", AvcInput))
        ' A disposed frmConverter shows that the update handed over to frmAVCConverter; a refused
        ' file leaves it open, as the wrong-input test checks.
        Assert.True(conv.IsDisposed)
        Dim avc = App.MyProject.Forms.frmAVCConverter
        Assert.True(avc.Visible)
        ' Encryption is turned off so the written file is plain text.
        avc.cbEncryptOutputFile.Checked = False
        Dim output As String = Path.Combine(dir, "lab.avc6")
        Modal.Answers.Enqueue(output)
        avc.btnCreateOutputFile.PerformClick()
        Assert.Contains("Configuration file updated successfully.", Modal.Messages)

        Dim lines = ReadOutput(output)
        Assert.StartsWith("version=", lines(0))
        ' The version line is the target firmware's, not the input's v5.2.0.
        Assert.Contains("v9.0.0.014,Jan 01 2019,9.0.14", lines(0))
        Assert.Equal("flshWrite=1", lines.Last())
        ' Worked values: baPoll=55 comes out as macAddr=55, eSn=9876 becomes eSn=-1, and model
        ' AVC5/1A001A001-001-400 becomes AVC6101-0A-400. The other entries pass through as read.
        For Each expected In {"cpuType=7", "macAddr=55", "tagString=Lab 12", "bacDevId=4321", "actCh=2", "maxCfm=800,900",
                              "fArea=1.5", "bacBaud=76800,Hood 3,Fume hood", "vlvId= 1,Supply", "cavSetName=0,Occupied",
                              "flshCnt=12", "eSn=-1", "modelString=AVC6101-0A-400", "cavSet=120,240,360,480", "adjCfm=0,1.05",
                              "doKpCal=11,21,31,41,51", "doKiCal=12,22,32,42,52"}
            Assert.Contains(expected, lines)
        Next
        ' The line whose first field is 1 is compared whole, all eighteen fields, so every scale
        ' and calibration value keeps its position.
        Assert.Equal("aiScale=1,10,5,0.1,0.2,9.8,9.9,1,0,0,0,0,0.7,0.3,9.5,9.6,0,10", lines.First(Function(l) l.StartsWith("aiScale=1")))
        ' Only the first thirteen sashDef fields are checked. The trailing comma requires more
        ' fields after them.
        Assert.Contains(lines, Function(l) l.StartsWith("sashDef=5,6,0.5,0.25,3,2.5,1,0,1,100,10,200,20,"))
        Assert.Contains("EnrgConsAlrm=1,2,3,4,5,6,7", lines)
    End Sub

    ' At level 1, a tab change shows only the chosen page on each side, not the LFEC and EPI pages the level init unhides.
    <Fact>
    Public Sub LevelOneConverterShowsOnlyTheSelectedPage()
        App.MySettings.Default.UserAccessLevel = 1
        UpdateFile(MakeFile("lab.avc", AvcInput))
        Dim avc = App.MyProject.Forms.frmAVCConverter
        avc.tcAVC5.SelectedTab = avc.tpAVC5_HoodStateTable
        avc.tcAVC6.SelectedTab = avc.tpAVC6_HoodStateTable
        For Each tc In {avc.tcAVC5, avc.tcAVC6}
            ' On each side the visible pages must be exactly the selected page, the hood state
            ' table alone.
            Assert.Equal({tc.SelectedTab}, tc.TabPages.Cast(Of TabPage).Where(Function(page) page.Visible))
        Next
    End Sub

    ' Write rules: the model string follows the model parsed from the .avc, whichever tab shows (an AVC5 model gets its actuator and options).
    <Theory>
    <InlineData("AVC5/2C012B003-010-250", "modelString=AVC6212-0C-250")>
    <InlineData("AVC6212-0C-250", "modelString=AVC6212-0C-250")>
    Public Sub ModelStringDoesNotDependOnTheTabShowing(model As String, expected As String)
        App.MySettings.Default.UserAccessLevel = 1
        ' The model line of the input is replaced by the case's model before loading.
        UpdateFile(MakeFile("hood.avc", AvcInput.Replace("AVC5/1A001A001-001-400", model)))
        Dim avc = App.MyProject.Forms.frmAVCConverter
        ' The hood state table tab is selected before writing, so the written model cannot come
        ' from the tab on screen. Both inputs must give AVC6212-0C-250.
        avc.tcAVC6.SelectedTab = avc.tpAVC6_HoodStateTable
        avc.cbEncryptOutputFile.Checked = False
        Dim output As String = Path.Combine(dir, "hood.avc6")
        Modal.Answers.Enqueue(output)
        avc.btnCreateOutputFile.PerformClick()
        Assert.Contains(expected, ReadOutput(output))
    End Sub

    ' A level-0 user updates a .garvidex file through frmGARVIDEXUserInfo, changing the tag; the output is scrambled.
    <Fact>
    Public Sub GarvidexFileBecomesGarvidex6FileAtLevelZero()
        App.MySettings.Default.UserAccessLevel = 0
        UpdateFile(MakeFile("duct.garvidex", GarvidexInput))
        Dim info = App.MyProject.Forms.frmGARVIDEXUserInfo
        Assert.True(info.Visible)
        ' At level 0 the user works in frmGARVIDEXUserInfo while the converter stays hidden.
        Assert.False(App.MyProject.Forms.frmGARVIDEXConverter.Visible)
        Assert.Equal("Duct 7", info.cbGARVIDEX6_DevTagString.Text)
        ' The tag is edited only on the info form. Its save button copies the fields to the
        ' converter first, so Duct 7B in the output proves that copy ran.
        info.cbGARVIDEX6_DevTagString.Text = "Duct 7B"
        Dim output As String = Path.Combine(dir, "duct.garvidex6")
        Modal.Answers.Enqueue(output)
        info.btnCreateOutputFile.PerformClick()
        Assert.Contains("Configuration file updated successfully.", Modal.Messages)

        ' The raw first line lacks version, so the output was scrambled; ReadOutput unscrambles it
        ' for the checks below.
        Assert.DoesNotContain("version", File.ReadAllLines(output)(0))
        Dim lines = ReadOutput(output)
        Assert.StartsWith("version=", lines(0))
        Assert.Contains("v8.1.0.000,Jan 01 2019,8.1.0", lines(0))
        ' Besides the edited tag, these fields pass through unchanged, both cfmCal rows included.
        ' eSn becomes -1 and flshWrite=1 is added.
        For Each expected In {"tagString=Duct 7B", "macAddr=42", "bacDevId=1234", "actCh=4", "aoScale=1,10,0.1,0.2,9.8,9.9,0,10",
                              "aoCfg=1,2,3,4", "lfecCut=1,2,3,4,5,6", "lfecOn=1,2,3,4", "lfecOff=5,6,7,8", "adjCfm=1.5,2.5",
                              "cfmCal=0,10,100,50,500", "cfmCal=1,11,110,55,550", "maxCfm=1500,1600", "fArea=2.25",
                              "fCut=0.4,0.6,12,14", "filtc=3,4", "flUnits=1,2", "ftune=7,8",
                              "bacBaud=19200,Trans 1,Duct transmitter", "flshCnt=9", "eSn=-1", "flshWrite=1"}
            Assert.Contains(expected, lines)
        Next
    End Sub

    ' Write rules: accepting the save dialog's proposed name writes <input name>.garvidex6.
    <Fact>
    Public Sub GarvidexSaveDialogProposesTheInputName()
        App.MySettings.Default.UserAccessLevel = 1
        UpdateFile(MakeFile("duct.garvidex", GarvidexInput))
        ' The save dialog blocks PerformClick, so a 20 ms timer polls for it. The first modal
        ' common dialog found stops the timer, and the text of its editable combo box (the
        ' proposed file name) is queued as the answer.
        Dim accept As New Timer With {.Interval = 20}
        AddHandler accept.Tick, Sub()
                                    Dim dlg = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.GetType().FullName.Contains("CommonDialog"))
                                    If dlg Is Nothing Then Return
                                    accept.Stop()
                                    Modal.Answers.Enqueue(Modal.Find(dlg, Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.Parent Is dlg AndAlso CType(c, ComboBox).DropDownStyle <> ComboBoxStyle.DropDownList).Text)
                                End Sub
        accept.Start()
        App.MyProject.Forms.frmGARVIDEXConverter.btnCreateOutputFile.PerformClick()
        ' The proposed name is duct.garvidex with its extension dropped and .garvidex6 appended.
        Assert.True(File.Exists(Path.Combine(dir, "duct.garvidex6")))
    End Sub

    ' Write rules: Cancel in the save dialog writes no file and reports no success.
    <Fact>
    Public Sub CancelledSaveDialogWritesNothing()
        App.MySettings.Default.UserAccessLevel = 1
        UpdateFile(MakeFile("lab.avc", AvcInput))
        Dim cancel As New Timer With {.Interval = 20}
        AddHandler cancel.Tick, Sub()
                                    Dim dlg = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.GetType().FullName.Contains("CommonDialog"))
                                    If dlg Is Nothing Then Return
                                    cancel.Stop()
                                    ' Setting the dialog's result to Cancel closes it as if the
                                    ' user cancelled.
                                    dlg.DialogResult = DialogResult.Cancel
                                End Sub
        cancel.Start()
        App.MyProject.Forms.frmAVCConverter.btnCreateOutputFile.PerformClick()
        ' The folder still holds only the input file, so nothing was written.
        Assert.Equal({Path.Combine(dir, "lab.avc")}, Directory.GetFiles(dir))
        Assert.DoesNotContain("Configuration file updated successfully.", Modal.Messages)
    End Sub

    ' Summary rules: the converter's configuration summary gives the converted AVC5 model with its actuator type.
    <Fact>
    Public Sub SummaryModelNumberKeepsTheActuatorType()
        App.MySettings.Default.UserAccessLevel = 1
        ' Uses an AVC5 model with a different actuator and options, and appends avSet and filtc
        ' lines to the input.
        UpdateFile(MakeFile("hood.avc", AvcInput.Replace("AVC5/1A001A001-001-400", "AVC5/2C012B003-010-250") & "avSet=0,10,300" & vbCrLf & "filtc=0.5,0.2" & vbCrLf))
        Dim model As String = Nothing
        ' The Print dialog's OK runs the rest of the print inside its own tick, so the summary is read by a second timer.
        Dim ok As New Timer With {.Interval = 20}, spy As New Timer With {.Interval = 20}
        AddHandler ok.Tick, Sub()
                                Dim dlg = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso f.Text = "Print" AndAlso f.GetType().FullName.Contains("CommonDialog"))
                                If dlg IsNot Nothing Then CType(Modal.Find(dlg, Function(c) TypeOf c Is Button AndAlso c.Text = "OK"), Button).PerformClick()
                            End Sub
        AddHandler spy.Tick, Sub()
                                 Dim p = Application.OpenForms.OfType(Of TorvaTia.frmAVCPrint).FirstOrDefault(Function(f) f.Visible)
                                 ' The label is read on every tick while a frmAVCPrint is visible,
                                 ' so model keeps the last value seen.
                                 If p IsNot Nothing Then model = p.lblSPModelNumber.Text
                             End Sub
        ok.Start()
        spy.Start()
        App.MyProject.Forms.frmAVCConverter.ConfigurationSummaryToolStripMenuItem.PerformClick()
        ' Both timers stop once the menu click returns. If no print form was ever seen, model
        ' stays Nothing and the assert fails.
        ok.Stop()
        spy.Stop()
        Assert.Equal("AVC6212-0C-250", model)
    End Sub

    ' File rules: a load that fails on a numeric field holding text, and a save that fails on a full disk, leave file number 1 free for the next one.
    <Fact>
    Public Sub AFailedLoadOrSaveLeavesTheNextOneWorking()
        App.MySettings.Default.UserAccessLevel = 1
        ' An empty factory list makes the loads below run without a factory file.
        App.MyProject.Forms.frmConverter.lboFactoryFile.Items.Clear()
        TorvaTia.Globals.UserFilePath = MakeFile("bad.garvidex", GarvidexInput.Replace("flshCnt=9", "flshCnt=x"))
        ' flshCnt=x cannot be converted to a number, so the load throws InvalidCastException.
        Assert.Throws(Of InvalidCastException)(Sub() TorvaTia.SaveAndLoadFunctions.GARVIDEXLoadFile())
        TorvaTia.Globals.UserFilePath = MakeFile("bad.avc", AvcInput & "lfecOn=a,b,c,d" & vbCrLf)
        Assert.Throws(Of InvalidCastException)(Sub() TorvaTia.SaveAndLoadFunctions.AVCLoadFile())
        UpdateFile(MakeFile("lab.avc", AvcInput))
        Dim avc = App.MyProject.Forms.frmAVCConverter
        ' /dev/full opens but fails every write with no space left, so the create call throws
        ' IOException.
        avc.SaveFileDialog1.FileName = "/dev/full"
        Assert.Throws(Of IOException)(Sub() TorvaTia.SaveAndLoadFunctions.AVCCreateConfigFile())
        avc.cbEncryptOutputFile.Checked = False
        Dim output As String = Path.Combine(dir, "lab.avc6")
        Modal.Answers.Enqueue(output)
        avc.btnCreateOutputFile.PerformClick()
        ' The normal save after the three failures still writes its file through to the last line,
        ' flshWrite=1.
        Assert.Equal("flshWrite=1", ReadOutput(output).Last())
    End Sub

    ' Load rules: a wrong extension or a wrong version gets the code's message, and the same form then takes the next file.
    <Fact>
    Public Sub WrongInputIsRefusedAndTheNextFileLoads()
        App.MySettings.Default.UserAccessLevel = 1
        Dim conv = App.MyProject.Forms.frmConverter
        conv.Show()
        Dim drop As New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {MakeFile("notes.txt", "x")}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
        ' OnDragDrop is protected, so it is invoked through reflection on the user file list to
        ' simulate dropping notes.txt.
        GetType(Control).GetMethod("OnDragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(conv.lboUserFile, {drop})
        Assert.Contains(Modal.Messages, Function(m) m.Contains("can only have a .avc or .garvidex extension"))
        ' The refused file is not added to the list.
        Assert.Equal(0, conv.lboUserFile.Items.Count)

        UpdateFile(MakeFile("old.avc", AvcInput.Replace("v5.2.0", "v4.1.0")))
        Assert.Contains(Modal.Messages, Function(m) m.StartsWith("File format does not match file extension!"))
        Assert.False(conv.IsDisposed)
        ' After a refused version the form stays open and its cursor is back to the default, ready
        ' for the next file.
        Assert.Equal(Cursors.Default, conv.Cursor)

        UpdateFile(MakeFile("old.garvidex", GarvidexInput.Replace("v8.0.3", "v7.9")))
        ' There are two such messages by now: one for v4.1.0 in the .avc and one for v7.9 in the
        ' .garvidex.
        Assert.Equal(2, Modal.Messages.Where(Function(m) m.StartsWith("File format does not match")).Count())
        Assert.False(conv.IsDisposed)

        UpdateFile(MakeFile("good.avc", AvcInput))
        Assert.True(conv.IsDisposed)
        Assert.True(App.MyProject.Forms.frmAVCConverter.Visible)
    End Sub

    ' Load rules: the chosen factory file gives the new side's defaults; a factory file of the other series is refused.
    <Fact>
    Public Sub FactoryFileIsReadAndMustMatchTheSeries()
        App.MySettings.Default.UserAccessLevel = 1
        ' The built-in default file with three values changed, so the test can tell they came from
        ' this factory file: version v8.2.5, demoMode 1 and AccuNet id 17.
        Dim factory As String = MakeFile("factory.garvidex6", App.Resources.GARVIDEX6000_Default.Replace("v8.1.0.000", "v8.2.5").Replace("demoMode=0", "demoMode=1").Replace("AimAccunetId=0", "AimAccunetId=17"))
        Dim conv = App.MyProject.Forms.frmConverter
        conv.Show()
        Modal.Answers.Enqueue(factory)
        conv.btnBrowseFactory.PerformClick()
        UpdateFile(MakeFile("lab.avc", AvcInput))
        Assert.False(conv.IsDisposed)
        ' Either condition passes, because the flashing warning label may be hidden between
        ' flashes while its timer runs.
        Assert.True(conv.lblFileNotMatch.Visible OrElse conv.tmrFileNotMatchFlasher.Enabled)
        Assert.Contains(Modal.Messages, Function(m) m.StartsWith("You must have an AVC6 factory file"))

        ' Clearing the factory file stops the flasher.
        conv.btnClearFactory.PerformClick()
        Assert.False(conv.tmrFileNotMatchFlasher.Enabled)
        UpdateFile(MakeFile("duct.garvidex", GarvidexInput), factory)
        Assert.True(conv.IsDisposed)
        Dim garvidex = App.MyProject.Forms.frmGARVIDEXConverter
        ' Compared after Trim, so surrounding spaces do not count. The three values come from the
        ' factory file, while the tag still comes from the user file.
        Assert.Equal("v8.2.5", garvidex.tbGARVIDEX6_TransmitterVersion.Text.Trim())
        Assert.Equal("1", garvidex.tbGARVIDEX6_demoMode.Text)
        Assert.Equal("17", garvidex.tbGARVIDEX6_AccuNetId.Text)
        Assert.Equal("Duct 7", garvidex.tbGARVIDEX6_DevTagString.Text)
    End Sub

    ' Load rules: the old model's values stay under the old model's names.
    <Fact>
    Public Sub AvcLoadKeepsOldModelValuesUnderOldNames()
        App.MyProject.Forms.frmConverter.lboFactoryFile.Items.Clear()
        TorvaTia.Globals.UserFilePath = MakeFile("lab.avc", AvcInput)
        TorvaTia.SaveAndLoadFunctions.AVCLoadFile()
        ' aiScale field 13 (0.7) fills the AVC5 secondary calibration, while the AVC6 variable for
        ' the same field keeps 0.
        Assert.Equal("0.7", TorvaTia.AVCVariables.AVC5_aiScale1_SecondaryCal1x)
        Assert.Equal("0", TorvaTia.AVCVariables.AVC6_aiScale1_SecondaryCal1x)
        ' EnrgConsAlrm=1,2,… gives state 1 and enabled 2 to the AVC5 variables, while the AVC6
        ' state stays 0.
        Assert.Equal("1", TorvaTia.AVCVariables.AVC5_EnrgConsAlrmState)
        Assert.Equal("2", TorvaTia.AVCVariables.AVC5_EnrgConsAlrmEnabled)
        Assert.Equal("0", TorvaTia.AVCVariables.AVC6_EnrgConsAlrmState)
        Assert.Equal("60.0", App.MyProject.Forms.frmAVCConverter.tbAVC6_sashDefMaxVertWidthFt.Text)
    End Sub
End Class
