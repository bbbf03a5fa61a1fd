Option Explicit On
Imports System.IO
Imports System.Runtime.InteropServices

Public Class frmEula
    ''' <summary>
    ''' Holds the text still waiting to be printed. Each PrintPage call draws one page's worth and
    ''' trims it off, so it must be reloaded from TextBox1 before every Print call.
    ''' </summary>
    Dim StringToPrint As String


    Private Sub btnDecline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDecline.Click


        My.Settings.AcceptUserAgreement = False

        ' Only a Yes answer closes the application; No leaves the form open with the setting
        ' already cleared above.
        Dim result As MsgBoxResult = MsgBox("Declining the EULA will force the program to close." & vbNewLine & vbNewLine & _
                                            " Are you sure you want to Decline the EULA?", MsgBoxStyle.YesNo)

        If result = vbYes Then
            My.Settings.AcceptUserAgreement = False
            Application.Exit()
            End


        End If


    End Sub

    Private Sub btnAccept_Click(sender As System.Object, e As System.EventArgs) Handles btnAccept.Click

        My.Settings.AcceptUserAgreement = True

        Dim result As MsgBoxResult = MsgBox("Print a copy of the EULA?", MsgBoxStyle.YesNo)

        ' CheckForNullOwner returns False only when the owner is a form named "frmAbout", so
        ' printing is offered only in that case, where Owner is non-null for the next line.
        If (result = vbYes And Not CheckForNullOwner()) Then

            Console.WriteLine(Owner.Name)
            StringToPrint = TextBox1.Text
            PrintDialog1.ShowDialog()

            PrintDocument1.Print()

        End If


        ' Saved before frmMain opens, so the acceptance persists whether or not printing was
        ' chosen.
        My.Settings.Save()

        frmMain.Show()
        Me.Close()

    End Sub


    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        StringToPrint = TextBox1.Text


        PrintDialog1.ShowDialog()


        PrintDocument1.Print()


    End Sub

    ''' <summary>
    ''' Paginates StringToPrint: it measures how many characters fit in the margin area, draws them,
    ''' then drops them from StringToPrint and asks for another page while any text remains.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim NumberOfChars, NumberOfLines As Integer
        Dim TextFont As Font
        Dim BoundsOfPageToPrint As RectangleF
        Dim RectSizeToPrint As SizeF
        Dim MyStringFormat As StringFormat

        MyStringFormat = New StringFormat


        TextFont = TextBox1.Font
        BoundsOfPageToPrint = New RectangleF(e.MarginBounds.Left, _
                                             e.MarginBounds.Top, _
                                             e.MarginBounds.Width, _
                                             e.MarginBounds.Height)
        ' The measuring height is one font line shorter than the drawing bounds, so the measured
        ' text fits inside the drawn area with a line to spare.
        RectSizeToPrint = New SizeF(e.MarginBounds.Width, _
                                             e.MarginBounds.Height - _
                                             TextFont.GetHeight(e.Graphics))
        MyStringFormat.Trimming = StringTrimming.Word
        e.Graphics.MeasureString(StringToPrint, TextFont, _
                                 RectSizeToPrint, _
                                 MyStringFormat, _
                                 NumberOfChars, _
                                 NumberOfLines)

        Dim strtextThisPage As String
        ' Example: with 5000 characters of which 1800 fit, characters 0 to 1799 are drawn here,
        ' and the remaining 3200 are kept for the next page.
        strtextThisPage = StringToPrint.Substring(0, NumberOfChars)
        e.Graphics.DrawString(strtextThisPage, _
                              TextFont, Brushes.Black, _
                              BoundsOfPageToPrint, _
                              MyStringFormat)
        If NumberOfChars < StringToPrint.Length Then
            StringToPrint = StringToPrint.Substring(NumberOfChars)
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub


    Private Sub frmEula_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The temp file is read as three lines in order: a clone flag, avMode and
        ' isCreatingCloneFile.
        Dim filePath As String = Path.Combine(My.Computer.FileSystem.SpecialDirectories.Temp, "CloneFileCheck.txt")
        Try
            FileOpen(1, filePath, OpenMode.Input)


            Dim isCloneString As String = LineInput(1)
            avMode = LineInput(1)
            isCreatingCloneFile = LineInput(1)


            FileClose(1)


            Console.WriteLine(isCloneString)
            ' Only the exact uppercase "TRUE" selects clone mode; any other value falls through to
            ' the normal startup below.
            If isCloneString = "TRUE" Then


                My.Settings.CloneFile = True


                ' In clone mode this flag picks the cloner form, otherwise the viewer opens.
                ' Either way this form closes and the rest of Load is skipped.
                If isCreatingCloneFile = True Then
                    Dim AVCCloneForm As New frmAVCCloner
                    AVCCloneForm.Show()

                    Me.Close()
                    Exit Sub
                End If

                Dim AVCCloneForm_2 As New frmViewer
                AVCCloneForm_2.Show()

                Me.Close()
                Exit Sub


            End If



        Catch ex As Exception

            ' Any failure, such as a missing file or fewer than three lines, resets the clone
            ' state to its defaults and continues with normal startup.
            FileClose(1)
            My.Settings.CloneFile = False
            avMode = 0
            isCreatingCloneFile = False

        End Try





        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "File Updater Installed", Nothing) Is Nothing Then


            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "File Updater Installed", "True")

        End If


        ' Hidden during the checks so that it appears only when the agreement still needs an
        ' answer.
        Me.Visible = False

        My.Settings.LaunchCount += 1
        My.Settings.Save()

        ' A missing product key value gives access level -1. Any stored key is copied into
        ' settings and gives level 0, both before validateKey runs.
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "Product Key", Nothing) Is Nothing Then
            My.Settings.SoftwareProductKeys = Nothing
            My.Settings.UserAccessLevel = -1
        Else
            My.Settings.SoftwareProductKeys = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "Product Key", Nothing))


            My.Settings.UserAccessLevel = 0
        End If

        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "User Level", Nothing) Is Nothing Then

        Else

        End If

        My.Settings.Save()

        Call validateKey()

        Application.DoEvents()

        ' With the agreement already accepted and no "frmAbout" owner, startup goes straight to
        ' frmMain. Otherwise the form is shown so the user can answer.
        If (My.Settings.AcceptUserAgreement And CheckForNullOwner()) Then

            frmMain.Show()
            Me.Close()
        Else
            Me.Visible = True

        End If

    End Sub


    ''' <summary>
    ''' Returns True when there is no owner or when the owner has any name other than "frmAbout", so
    ''' it is False only for that one owner.
    ''' </summary>
    Private Function CheckForNullOwner()

        If Not Me.Owner Is Nothing Then
            Dim result = Me.Owner.Name

            Select Case result
                Case "frmAbout"
                    Return False
                Case Else
                    Return True
            End Select
        End If


        Return True
    End Function

End Class
