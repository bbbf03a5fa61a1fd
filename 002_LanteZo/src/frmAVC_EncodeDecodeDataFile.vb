' Converts text files, or a single typed line, through Scramble or Unscramble, depending on which
' button is pressed. The file handlers ask for a source and a destination with the shared dialogs.
' They then stream the source line by line through the chosen routine into the destination, using
' fixed file numbers 5 and 6, which must be closed before the next conversion can reopen them.
' Runtime errors jump to each handler's label, which reports a missing file or an empty source, or
' passes other codes to ErrorTrap.
Option Explicit On

Imports VB = Microsoft.VisualBasic

Public Class frmAVC_EncodeDecodeDataFile

    Private Sub btnEncodeDataFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEncodeDataFile.Click

        Dim sFileInName As String
        Dim sFileOutName As String
        Dim sInString As String
        Dim sOutString As String

        On Error GoTo Err_Handler

        OpenFileDialog1.Filter = "*.avc|*.avc|*.*|*.*"
        ' Clearing FileName first means a cancelled dialog leaves it empty, and the check after
        ' ShowDialog treats that as abandoning the conversion.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName = "" Then Exit Sub

        SaveFileDialog1.Title = "Encode As"
        SaveFileDialog1.Filter = "*.avc|*.avc|*.*|*.*"
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.ShowDialog()
        If SaveFileDialog1.FileName = "" Then Exit Sub

        sFileInName = OpenFileDialog1.FileName
        sFileOutName = SaveFileDialog1.FileName

        sInString = ""

        FileOpen(5, sFileInName, OpenMode.Input)
        ' Output mode creates the destination, or empties an existing one, before anything is
        ' written.
        FileOpen(6, sFileOutName, OpenMode.Output)

        Do

            ' Each pass reads one line, converts it and writes it with a line ending. A three-line
            ' source gives three output lines, and after the third write EOF is true, so the
            ' branch below closes both files and the form. Reading an empty source raises error 62
            ' here.
            sOutString = LineInput(5)

            sInString = Scramble(sOutString)
            PrintLine(6, sInString)

            If EOF(5) = True Then
                FileClose(5)
                FileClose(6)
                openMessageForm("File Converted", PublicMessageOptions.OKONLY, "Convert Complete")
                Me.Close()
                Exit Sub
            End If

        Loop Until VB.EOF(5) = True


Exit_Sub:
        Exit Sub
Err_Handler:
        ' 53 is the runtime's file-not-found code, and 62 is input past end of file, as when the
        ' source has no lines.
        If Err.Number = 53 Then
            MsgBox("You must first generate a configuration file")
        ElseIf Err.Number = 62 Then
            FileClose(5)
            FileClose(6)
            MsgBox("No Additional Data Found")
            Exit Sub
        Else
            FileClose(5)
            FileClose(6)
            ErrorTrap(VB.Err.Number)
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the encode handler step for step, differing only in calling Unscramble and in which
    ''' dialog title it sets.
    ''' </summary>
    Private Sub btnDecodeDataFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecodeDataFile.Click

        Dim sFileInName As String
        Dim sFileOutName As String
        Dim sInString As String
        Dim sOutString As String

        On Error GoTo Err_Handler

        OpenFileDialog1.Title = "Select File To Decode"
        OpenFileDialog1.Filter = "*.avc|*.avc|*.*|*.*"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()
        If OpenFileDialog1.FileName = "" Then Exit Sub

        SaveFileDialog1.Filter = "*.avc|*.avc|*.*|*.*"
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.ShowDialog()
        If SaveFileDialog1.FileName = "" Then Exit Sub

        sFileInName = OpenFileDialog1.FileName
        sFileOutName = SaveFileDialog1.FileName

        sInString = ""

        FileOpen(5, sFileInName, OpenMode.Input)
        FileOpen(6, sFileOutName, OpenMode.Output)

        Do

            sOutString = LineInput(5)

            sInString = Unscramble(sOutString)
            PrintLine(6, sInString)

            If EOF(5) = True Then
                FileClose(5)
                FileClose(6)
                openMessageForm("File Converted", PublicMessageOptions.OKONLY, "Convert Complete")
                Me.Close()
                Exit Sub
            End If

        Loop Until VB.EOF(5) = True


Exit_Sub:
        Exit Sub
Err_Handler:
        If Err.Number = 53 Then
            MsgBox("You must first generate a configuration file")
        ElseIf Err.Number = 62 Then
            FileClose(5)
            FileClose(6)
            MsgBox("No Additional Data Found")
            Exit Sub
        Else
            FileClose(5)
            FileClose(6)
            ErrorTrap(VB.Err.Number)
        End If


    End Sub

    ''' <summary>
    ''' Converts only the text box contents, with no file access, so one line's result can be
    ''' checked directly.
    ''' </summary>
    Private Sub btnEncodeDataLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEncodeDataLine.Click
        txtLineOut.Text = Scramble(txtLineIn.Text)
    End Sub

    Private Sub btnDecodeDataLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecodeDataLine.Click
        txtLineOut.Text = Unscramble(txtLineIn.Text)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmAVC_EncodeDecodeDataFile_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Places the form at the point GetRelativePosition returns each time it loads.
        Me.Location = GetRelativePosition()
    End Sub
End Class
