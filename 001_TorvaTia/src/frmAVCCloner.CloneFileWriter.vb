' Writes the form's outputList lines to disk in one of three ways when the create-file button is
' clicked. With isCreatingCloneFile set, lines go unchanged to a params text file in the temp
' folder. With the CloneFile setting on, each line is scrambled into a temp .avc6c file; otherwise
' the user picks the .avc6c destination. Both .avc6c outputs end with a scrambled flshWrite=1
' record.
Imports System.IO

Partial Public Class frmAVCCloner
    Inherits System.Windows.Forms.Form

    Private Sub btnCreateFile_Click(sender As Object, e As EventArgs) Handles btnCreateFile.Click

        Try
            ' Plain-text params output, written line by line with PrintLine and no scrambling.
            If isCreatingCloneFile = True Then
                Dim shortPath As String = Path.Combine(My.Computer.FileSystem.SpecialDirectories.Temp, "acfucloneparams.txt")
                FileOpen(4, shortPath, OpenMode.Output)

                For Each line In outputList
                    PrintLine(4, line)
                Next
                FileClose(4)
                Me.Close()
            End If

            If My.Settings.CloneFile = True Then
                Dim shortPath As String = Path.Combine(My.Computer.FileSystem.SpecialDirectories.Temp, "acfutmpclone.avc6c")
                FileOpen(2, shortPath, OpenMode.Output)

                For Each line In outputList
                    If line IsNot Nothing Then
                        ' Stripping line-break characters keeps each scrambled record on one line,
                        ' so the only break is the vbCrLf added after Scramble.
                        line = line.Replace(Chr(13), "").Replace(Chr(13) + Chr(10), "").Replace(vbLf, "")
                        Print(2, Scramble(line) & vbCrLf)
                    End If
                Next
                'place the flash flag here
                Print(2, Scramble("flshWrite=1"))
                FileClose(2)
                Me.Close()

            Else
                Dim fd As New SaveFileDialog
                Dim strFileName As String

                fd.Filter = "*.avc6c|*.avc6c"
                ' Cancelling the dialog leaves without creating any file.
                If fd.ShowDialog() <> DialogResult.OK Then Exit Sub
                strFileName = fd.FileName

                FileOpen(3, strFileName, OpenMode.Output)
                For Each line In outputList
                    If line IsNot Nothing Then
                        line = line.Replace(Chr(13), "").Replace(Chr(13) + Chr(10), "").Replace(vbLf, "")
                        Print(3, Scramble(line) & vbCrLf)
                    End If
                Next
                'place the flash flag here
                Print(3, Scramble("flshWrite=1"))
                FileClose(3)
                MsgBox("Clone file created successfully!", vbExclamation)
            End If
        Catch ex As Exception
            ' Closing these VB file numbers releases handles left open when a write fails partway.
            FileClose(1)
            FileClose(2)
            FileClose(3)
            MsgBox("Unsuccessful attempt")
        End Try

    End Sub

    Private Sub frmAVCCloner_Activated(sender As Object, e As EventArgs) Handles Me.Activated
    End Sub

End Class
