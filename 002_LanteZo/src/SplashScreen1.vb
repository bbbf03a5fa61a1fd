''' <summary>
''' Splash form whose load handler decides the user's access level and checks product keys before
''' the main form opens. It first looks for an override text file on the desktop; a non-blank first
''' line sets UserLevel and jumps straight to the timer, skipping every key check. Otherwise it
''' reads AVTRSD.txt, a list of invalid keys, compares it against the saved current and old product
''' keys, and exits with a message on a match. It then reads AVTULK.txt, with comma lines of key,
''' level and lockout, to set the access level, and deletes each key file after reading it. The
''' one-second timer later shows frmCommunications.
''' </summary>
Public NotInheritable Class SplashScreen1

    ''' <summary>
    ''' Counts timer ticks from its default of 0 and drives the fade-in and hand-off to the main
    ''' form.
    ''' </summary>
    Dim SecCounter As Int16


    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Try
            ' A missing file raises an exception, which the Catch absorbs, so the key checks below
            ' run instead.
            FileOpen(1, My.Computer.FileSystem.SpecialDirectories.Desktop & "\UserLevel$Override.txt", OpenMode.Input)

            Dim User As String

            User = LineInput(1)

            If (Not User Is Nothing) AndAlso User.Trim() <> "" Then

                ' Val keeps only a leading number, so "3abc" gives 3 and text with no leading
                ' digits gives 0.
                UserLevel = Val(User)

                FileClose(1) ' Close File

                ' Jumping to the label bypasses both key-file blocks, leaving the saved settings
                ' untouched.
                GoTo EnableTimer
            Else

                FileClose(1) ' Close File

            End If

        Catch ex As Exception

            FileClose(1) ' Close File

        End Try



        Try

            If IsConnectionAvailable() Then
                Call GetGARVIDEXRsdFile()
            End If

            Dim KeyFile As String = Application.StartupPath & "\AVTRSD.txt"

            If My.Computer.FileSystem.FileExists(KeyFile) Then
                FileOpen(4, KeyFile, OpenMode.Input)

                Dim ThisKey As String

                ' Cleared before the scan so a key no longer listed in the file stops being marked
                ' invalid.
                My.Settings.KeysMarkedAsInvalid = False

                Do While 1
                    ' The line is read before EOF is tested, so the last line in the file is still
                    ' compared.
                    ThisKey = LineInput(4)

                    'Check Each Key in Key File Against Current Software Key
                    If My.Settings.SoftwareProductKeys = ThisKey Then
                        'If Key Is Marked as Invalid Then Set Invalid Mode
                        My.Settings.KeysMarkedAsInvalid = True
                    ElseIf My.Settings.OldSoftwareProductKey = ThisKey Then
                        My.Settings.OldSoftwareKeyInvalid = True
                    End If

                    If EOF(4) Then
                        FileClose(4)
                        Exit Do
                    End If

                Loop

                'Delete Keyfile
                My.Computer.FileSystem.DeleteFile(KeyFile)

            End If

            'Check Invalid Status and Bring Out Warning Message if Needed
            Dim MessageString As String

            ' The flags live in My.Settings, so without a new file the previously saved result
            ' still decides; the current key is checked before the old one.
            If My.Settings.KeysMarkedAsInvalid = True Then

                MessageString = "                   Your Product Key (" & My.Settings.SoftwareProductKeys & ") Has Expired." & vbCrLf & vbCrLf & "Please contact Example Controls LLC at (555) 555-0100 to reactivate." & vbCrLf & vbCrLf
                MsgBox(MessageString)

                Application.Exit()
            ElseIf My.Settings.OldSoftwareKeyInvalid = True Then

                MessageString = "                   Your Product Key (" & My.Settings.OldSoftwareProductKey & ") Has Expired." & vbCrLf & vbCrLf & "Please contact Example Controls LLC at (555) 555-0100 to reactivate." & vbCrLf & vbCrLf
                MsgBox(MessageString)

                Application.Exit()

            End If

        Catch ex As Exception
            ' Outside debug mode any error here is swallowed silently and startup continues.
            If DebugModeFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

        'Enable Startup Timer
        tmr1Sec.Enabled = True


        Try


            ' The level starts from the saved setting and is only replaced when the key file
            ' exists.
            UserLevel = My.Settings.UserAccessLevel

            'Check for Connection Key File
            If IsConnectionAvailable() Then
                Call GetGARVIDEXUserLevelKeyFile()
            End If

            Dim KeyFile As String = Application.StartupPath & "\AVTULK.txt"

            If My.Computer.FileSystem.FileExists(KeyFile) Then
                FileOpen(4, KeyFile, OpenMode.Input)

                Dim ThisLine As String
                Dim StringArray() As String

                Dim ThisKey As String
                Dim ThisAccessLevel As String
                Dim ThisFreqLockout As String

                ' Both are reset to "0" first, so if no line matches the current key, the level
                ' drops to 0.
                My.Settings.UserAccessLevel = "0"
                UserLevel = "0"


                Do While 1
                    ThisLine = LineInput(4)

                    'Check if Line Has keyword if not then not a valid line
                    If InStr(ThisLine, ",") = 0 Then
                        ' The placeholder gives Split three items, so a line with no comma is
                        ' compared like any other line without an index error.
                        ThisLine = "Error,Error,Error"
                    End If

                    'Split String to Get Array Items
                    StringArray = ThisLine.Split(",")

                    'Add Array Items to Temp Vars
                    ThisKey = StringArray(0)
                    ' A line with exactly one comma, such as "K,2", yields two items, so reading
                    ' item 2 raises an exception and the Catch ends the scan.
                    ThisAccessLevel = StringArray(1)
                    ThisFreqLockout = StringArray(2)

                    'Check Each Key in Key File Against Current Software Key
                    If My.Settings.SoftwareProductKeys = ThisKey Then
                        ' Each matching line overwrites the level, so the last match in the file
                        ' wins.
                        My.Settings.UserAccessLevel = ThisAccessLevel
                        UserLevel = ThisAccessLevel
                    End If

                    If EOF(4) Then
                        FileClose(4)
                        Exit Do
                    End If

                Loop

                'Delete Key File
                My.Computer.FileSystem.DeleteFile(KeyFile)

            End If


        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

EnableTimer:
        tmr1Sec.Enabled = True

    End Sub

    Private Sub tmr1Sec_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmr1Sec.Tick
        SecCounter = SecCounter + 1

        ' From the third tick onward the form is drawn fully opaque.
        If SecCounter > 2 Then
            Opacity = 1.0#
        End If

        ' On the sixteenth tick the main form is shown and the splash closes.
        If SecCounter > 15 Then

            frmCommunications.Show()
            frmCommunications.BringToFront()
            Me.Close()
        End If

    End Sub
End Class
