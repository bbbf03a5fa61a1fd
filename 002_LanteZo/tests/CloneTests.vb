Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports App = LanteZo.My
Imports LanteZo
Imports Xunit

Public Class CloneTests
    Inherits ConfigurationFileTestBase
    Private Const Port As String = "/dev/ttyUSB46"

    Public Sub New()
        MyBase.New(True)
    End Sub

    ' The pid of the process whose command line holds the given program, or 0.
    Private Shared Function RunningProgram(program As String) As Integer
        For Each dir As String In Directory.GetDirectories("/proc")
            Dim pid As Integer
            If Not Integer.TryParse(Path.GetFileName(dir), pid) Then Continue For
            Try
                If File.ReadAllText(Path.Combine(dir, "cmdline")).Split(ChrW(0)).Contains(program) Then Return pid
            Catch
            End Try
        Next
        Return 0
    End Function

    ' Installs the built 001_TorvaTia under a Programs folder of its own and runs click, the menu item that
    ' hands over to it. A stand-in for the user's clicks in its window waits for it to run, writes the temp
    ' file its button writes and closes it. Returns the check file's text as the utility found it.
    Private Function ThroughUtility(click As Action, written As String, text As String) As String
        Dim home As String = Path.Combine(Path.GetTempPath(), "clone-tests-" & Process.GetCurrentProcess().Id)
        Dim installed As String = Path.Combine(home, "applications", "TorvaTia")
        Dim here As String = Path.GetDirectoryName(GetType(CloneTests).Assembly.Location)
        Dim built As String = Path.Combine(here, "..", "TorvaTia")
        If Not File.Exists(Path.Combine(built, "TorvaTia.exe")) Then built = Path.Combine(here, "..", "TorvaTia.Tests")
        Directory.CreateDirectory(installed)
        For Each f As String In Directory.GetFiles(built)
            File.Copy(f, Path.Combine(installed, Path.GetFileName(f)), True)
        Next
        Dim utility As String = Path.Combine(installed, "TorvaTia.exe")
        Dim xdg As String = Environment.GetEnvironmentVariable("XDG_DATA_HOME")
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", home)
        Dim checkText As String = Nothing
        Dim standIn As New Threading.Thread(
            Sub()
                Dim until As Date = Now.AddSeconds(60)
                Do While Now < until
                    Dim pid As Integer = RunningProgram(utility)
                    If pid <> 0 Then
                        Threading.Thread.Sleep(3000)
                        checkText = File.ReadAllText(Path.Combine(Path.GetTempPath(), "CloneFileCheck.txt"))
                        File.WriteAllText(Path.Combine(Path.GetTempPath(), written), text)
                        Process.GetProcessById(pid).Kill()
                        Exit Do
                    End If
                    Threading.Thread.Sleep(200)
                Loop
            End Sub)
        Try
            standIn.Start()
            click()
            standIn.Join()
        Finally
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", xdg)
            Directory.Delete(home, True)
        End Try
        Return checkText
    End Function

    ' File > Load > Clone > From Configuration File hands over to the built 001_TorvaTia, found under
    ' the Programs folder and started with the check file in the temp folder, waits for it, writes the
    ' clone file it leaves back to the controller and copies it to a clone file of the user's. The
    ' stand-in writes the temp clone file as its Generate Clone does (one scrambled line a setting, the
    ' flash write last).
    <Fact>
    Public Sub CloneFromAConfigurationFileGoesThroughTheUtilityAndBack()
        Dim tmpClone As String = Path.Combine(Path.GetTempPath(), "acfutmpclone.avc6c")
        Dim saved As String = Path.Combine(Path.GetTempPath(), "clone-tests-from-file.avc6c")
        File.Delete(tmpClone)
        File.Delete(saved)
        Dim lines As String() = {"version= v9.0.0.014,Mar 10 2021,v9.0.14", "cavSet=310,520,810,1010", "flSafeSet=650"}
        Using d As New Device("controller.avc6", Port)
            Modal.Reset()
            Dim comm = Connect(d)
            Dim main = App.MyProject.Forms.frmAVC_Main
            main.tmrPollForActiveData.Enabled = False
            Questions.Clear()
            QuestionWatch.Start()
            QuestionAnswers.Enqueue(DialogResult.Yes)
            FileNames.Enqueue(saved)
            Dim checkText As String = ThroughUtility(Sub() main.FromExistingConfigFileToolStripMenuItem.PerformClick(), "acfutmpclone.avc6c",
                                                     String.Concat(lines.Select(Function(l) Scramble(l) & vbCrLf)) & Scramble("flshWrite=1"))
            QuestionWatch.Stop()
            Assert.Equal("TRUE" & vbCrLf & "1" & vbCrLf & "False", checkText)
            Assert.Equal({"Cloning complete! Would you like to generate a clone file?", "Clone file generated successfully!"}, Questions)
            Assert.Equal("cavSet=310,520,810,1010", CStr(comm.PollData("cavSet", "cavSet=")).Replace(" ", ""))
            Assert.Equal("flSafeSet=650", CStr(comm.PollData("flSafeSet", "flSafeSet=")).Replace(" ", ""))
            Assert.Equal("flSafeSet=650", Unscramble(File.ReadAllLines(saved)(2)))
            Assert.False(File.Exists(tmpClone) OrElse File.Exists(Path.Combine(Path.GetTempPath(), "CloneFileCheck.txt")))
            Disconnect(comm)
            main.Hide()
        End Using
    End Sub

    ' File > Save > To Clone File with the dashboard polling, as a user has it: the utility leaves the
    ' chosen settings' keys and the clone file holds the device's values for them, then the flash write.
    <Fact>
    Public Sub CloneFileSavedWhilePollingHoldsTheDevicesValues()
        Dim saved As String = Path.Combine(Path.GetTempPath(), "clone-tests-while-polling.avc6c")
        File.Delete(saved)
        Using d As New Device("controller.avc6", Port)
            Modal.Reset()
            Dim comm = Connect(d)
            Dim main = App.MyProject.Forms.frmAVC_Main
            d.SetValues("flSafeSet=777", "cavSet=1,2,3,4")
            QuestionWatch.Start()
            Modal.Answers.Enqueue(saved)
            ThroughUtility(Sub() main.ToCloneFileToolStripMenuItem.PerformClick(), "acfucloneparams.txt", "cavSet=,,," & vbCrLf & "flSafeSet=" & vbCrLf)
            QuestionWatch.Stop()
            Assert.Equal({"cavSet=1,2,3,4", "flSafeSet=777", "flshWrite=1"}, File.ReadAllLines(saved).Select(Function(l) Unscramble(l)))
            Disconnect(comm)
            main.Hide()
        End Using
    End Sub
    ' A transmitter's configuration saved to a file (scrambled, one reply a line, the dashboard's
    ' polling kept out of it) loads back into a transmitter whose values were changed.
    <Fact>
    Public Sub TransmitterConfigurationSavedToFileLoadsBack()
        Using d As New Device("transmitter.garvidex6", Port)
            Modal.Reset()
            Dim comm = Connect(d)
            Dim main = App.MyProject.Forms.frmMain
            Dim saved As String = Path.Combine(Path.GetTempPath(), "clone-tests-transmitter.garvidex6")
            File.Delete(saved)
            Questions.Clear()
            QuestionWatch.Start()
            FileNames.Enqueue(saved)
            main.ToComputerDiskFileToolStripMenuItem.PerformClick()
            Assert.Contains("Configuration has been saved To Disk", Questions)
            Dim lines = File.ReadAllText(saved).Split({vbCr}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) Unscramble(l)).ToList()
            Assert.DoesNotContain("fArea=", File.ReadAllText(saved))
            Assert.StartsWith("version=", lines(0))
            Assert.Contains("fArea=3.0", lines)
            Assert.Equal(lines.Count, lines.Distinct().Count())
            main.tmrPollForActiveData.Enabled = False
            d.SetValues("fArea=4.5", "tagString=ZZ-99")
            Assert.Equal("fArea=4.5", CStr(comm.PollData("fArea", "fArea=")))
            FileNames.Enqueue(saved)
            main.FromComputerDiskFileToolStripMenuItem.PerformClick()
            QuestionWatch.Stop()
            Assert.Contains("Configuration Loaded", Questions)
            Assert.Equal("fArea=3.0", CStr(comm.PollData("fArea", "fArea=")))
            Assert.Equal("tagString=EX-07", CStr(comm.PollData("tagString", "tagString=")))
            Modal.DefaultAnswer = DialogResult.No
            main.EXITToolStripMenuItem.PerformClick()
            Modal.Pump(800)
            Disconnect(comm)
        End Using
    End Sub
End Class
