' Runs the software registration screen, from reading saved details to storing a confirmed key. On
' load it copies any old key from the registry into settings, gets a machine serial through
' NewKeySystem and SecurityManager, fills the fields from My.Settings, and locks or unlocks them
' depending on whether the saved key is confirmed. Each edit re-runs CheckForInput, which decides
' whether a key may be requested. Requesting a key puts the details on the clipboard and can open
' a mailto link. Registering checks the typed number with SecurityManager.CheckEpochKey.
' ForceProgramClose, set by Load and by both buttons, decides in FormClosed whether RegistryCheck
' writes anything and whether the splash screen appears.
Imports System.Management
Imports System.ComponentModel
Imports Microsoft.Win32

Public Class frmSoftwareRegistrationForm1

    Const MyProductName As String = "ThisIsTheVTSInsight"
    ''' <summary>
    ''' Counts failed key attempts for this form instance. Load adds one when the saved key is
    ''' unconfirmed, and BtnReg_Click closes the form once the count passes 3. For example, a load
    ''' with no confirmed key makes 1, and failed clicks make 2, 3 and then 4, so the third failed
    ''' click closes the form.
    ''' </summary>
    Dim NumberOfKeytries As Int16
    Dim SecondsPassed As Int16
    ''' <summary>
    ''' Tick count used by tmr1Sec_Tick. Load resets it to 0, each tick adds one up to a cap of 20,
    ''' and any value above 5 closes the form. Double-clicking lblLoading sets it to 21 so the next
    ''' tick closes the form at once.
    ''' </summary>
    Dim SecondsCounter As Int16
    Dim LoadingString As String = "Insight Registered, Loading. . . . . . . . . . . . . . . . . . . . . . . . . . . ."
    ''' <summary>
    ''' Read only in Load, where it decides whether the accepted or invalid key message boxes
    ''' appear. Nothing in this class sets it to True.
    ''' </summary>
    Dim RegisterButtonTest As Boolean = False
    Dim PrintingForm As Boolean = False
    ''' <summary>
    ''' Starts True. Load sets it from the confirmed-key setting, a successful register sets it
    ''' False, and requesting a key or too many failures set it True. FormClosed only lets
    ''' RegistryCheck write and only shows the splash screen when it is False.
    ''' </summary>
    Dim ForceProgramClose As Boolean = True


    ''' <summary>
    ''' When the shared ForceRegistrationForm flag is set, closing only clears that flag. Otherwise
    ''' the confirmed-key setting decides the path. An unconfirmed key marks a forced close and
    ''' shuts frmCommunications. A confirmed key copies every field back into My.Settings and then
    ''' refreshes the registry.
    ''' </summary>
    Private Sub frmSoftwareRegistrationForm1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If ForceRegistrationForm Then
            ForceRegistrationForm = False
        Else
            Me.Cursor = Cursors.Default
            KeyValid = My.Settings.SoftwareProductKeysConfirmed
            If My.Settings.SoftwareProductKeysConfirmed = False Then
                ' Writes nothing unless ForceProgramClose is False, so after a key request or
                ' repeated failures this call leaves the registry alone.
                RegistryCheck()
                ' Set before the Close call so the flag is already True while frmCommunications is
                ' closing.
                ForceCloseFromMainUI = True
                frmCommunications.Close()
                KeyValid = False
            Else
                ' Copies the form values into settings so the next Load shows the same
                ' registration details.
                My.Settings.UserEmail = UName.Text
                My.Settings.UserFirstName = txtFirstName.Text
                My.Settings.UserLastName = txtLastName.Text
                My.Settings.UserEmail = UName.Text
                My.Settings.UserCompanyName = txtCompanyName.Text
                My.Settings.UserJobTitle = CmboJobFunction.Text
                My.Settings.UserAddress1 = txtAddress1.Text
                My.Settings.UserAddress2 = txtAddress2.Text
                My.Settings.UserPostalZip = txtPostalZip.Text
                My.Settings.UserAddressCity = txtCity.Text
                My.Settings.UserState = cmboState.Text
                My.Settings.UserPhoneNumber = txtPhoneNumber.Text
                My.Settings.SoftwareProductKeys = LKey.Text
                My.Settings.UserLocalRepCompany = txtLocalRepCompany.Text
                My.Settings.UserLocalRepContact = txtLocalRepContact.Text
                ' KeyValid is set before RegistryCheck runs, and the settings copy above it means
                ' the registry receives the key just taken from LKey.
                KeyValid = True
                RegistryCheck()
            End If
            ' The splash screen is made visible only after a successful path (ForceProgramClose
            ' False) and only if SplashScreenDisplayed is not yet True. The empty Then branch does
            ' nothing when it is already shown.
            If ForceProgramClose = False Then
                If SplashScreenDisplayed = True Then
                Else
                    SplashScreen1.Visible = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checked locks every registration field and hides the request and register buttons. Unchecked
    ''' makes the fields editable again and shows the buttons. Load drives this handler by setting
    ''' CheckState, so it is the normal way the form switches between view and edit mode.
    ''' </summary>
    Private Sub chkLockUnlock_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLockUnlock.CheckedChanged

        If chkLockUnlock.Checked = True Then
            UName.ReadOnly = True
            LKey.ReadOnly = True

            txtFirstName.ReadOnly = True
            txtLastName.ReadOnly = True
            UName.ReadOnly = True
            txtCompanyName.ReadOnly = True
            CmboJobFunction.Enabled = False
            txtAddress1.ReadOnly = True
            txtAddress2.ReadOnly = True
            txtCity.ReadOnly = True
            txtPostalZip.ReadOnly = True
            cmboState.Enabled = False
            txtPhoneNumber.ReadOnly = True

            txtLocalRepCompany.ReadOnly = True
            txtLocalRepContact.ReadOnly = True
            SerNo.ReadOnly = True

            cmdRequestKey.Visible = False
            BtnReg.Visible = False
        Else
            UName.ReadOnly = False
            LKey.ReadOnly = False

            txtFirstName.ReadOnly = False
            txtLastName.ReadOnly = False
            UName.ReadOnly = False
            txtCompanyName.ReadOnly = False
            CmboJobFunction.Enabled = True
            txtAddress1.ReadOnly = False
            txtAddress2.ReadOnly = False
            txtCity.ReadOnly = False
            txtPostalZip.ReadOnly = False
            cmboState.Enabled = True
            txtPhoneNumber.ReadOnly = False

            txtLocalRepCompany.ReadOnly = False
            txtLocalRepContact.ReadOnly = False


            cmdRequestKey.Visible = True
            BtnReg.Visible = True

        End If

    End Sub
    ''' <summary>
    ''' Runs alongside CheckedChanged whenever the box toggles and repeats the same field locking.
    ''' It leaves button visibility alone, so only the CheckedChanged handler decides whether the
    ''' request and register buttons appear.
    ''' </summary>
    Private Sub chkLockUnlock_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLockUnlock.CheckStateChanged

        If chkLockUnlock.Checked = True Then
            UName.ReadOnly = True
            LKey.ReadOnly = True

            txtFirstName.ReadOnly = True
            txtLastName.ReadOnly = True
            UName.ReadOnly = True
            txtCompanyName.ReadOnly = True
            CmboJobFunction.Enabled = False
            txtAddress1.ReadOnly = True
            txtAddress2.ReadOnly = True
            txtCity.ReadOnly = True
            txtPostalZip.ReadOnly = True
            cmboState.Enabled = False
            txtPhoneNumber.ReadOnly = True

            txtLocalRepCompany.ReadOnly = True
            txtLocalRepContact.ReadOnly = True
            SerNo.ReadOnly = True

        Else
            UName.ReadOnly = False
            LKey.ReadOnly = False

            txtFirstName.ReadOnly = False
            txtLastName.ReadOnly = False
            UName.ReadOnly = False
            txtCompanyName.ReadOnly = False
            CmboJobFunction.Enabled = True
            txtAddress1.ReadOnly = False
            txtAddress2.ReadOnly = False
            txtCity.ReadOnly = False
            txtPostalZip.ReadOnly = False
            cmboState.Enabled = True
            txtPhoneNumber.ReadOnly = False

            txtLocalRepCompany.ReadOnly = False
            txtLocalRepContact.ReadOnly = False

        End If

    End Sub
   

    ''' <summary>
    ''' Shows the busy cursor, keeps the loading label and progress bar hidden, and closes the form
    ''' after enough ticks. Starting from 0, the sixth tick makes 6, which is greater than 5, so the
    ''' form closes.
    ''' </summary>
    Private Sub tmr1Sec_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmr1Sec.Tick

        Me.Cursor = Cursors.AppStarting

        SecondsCounter = SecondsCounter + 1
        ' The cap keeps the Int16 counter bounded however long the timer runs.
        If SecondsCounter > 20 Then
            SecondsCounter = 20
        End If
        lblLoading.Text = ""
        pbLoading.Visible = False

        If SecondsCounter > 5 Then
            pbLoading.Visible = False
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Every path saves the typed details to My.Settings and ends at Skip_Requesting_Product_Key,
    ''' which closes the form with ForceProgramClose True. Val turns SerNo into a number, so a
    ''' non-numeric serial gives 0. Any value below 100, such as 42, only shows the connection
    ''' message. Larger serials build the request text and offer to open an email.
    ''' </summary>
    Private Sub cmdRequestKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRequestKey.Click

        If Val(SerNo.Text) < 100 Then

            MsgBox("An Internet connection is required for product registration")

            My.Settings.UserFirstName = txtFirstName.Text
            My.Settings.UserLastName = txtLastName.Text
            My.Settings.UserEmail = UName.Text
            My.Settings.UserCompanyName = txtCompanyName.Text
            My.Settings.UserJobTitle = CmboJobFunction.Text
            My.Settings.UserAddress1 = txtAddress1.Text
            My.Settings.UserAddress2 = txtAddress2.Text
            My.Settings.UserAddressCity = txtCity.Text
            My.Settings.UserPostalZip = txtPostalZip.Text
            My.Settings.UserState = cmboState.Text
            My.Settings.UserPhoneNumber = txtPhoneNumber.Text
            My.Settings.SoftwareProductKeys = LKey.Text
            My.Settings.UserLocalRepCompany = txtLocalRepCompany.Text
            My.Settings.UserLocalRepContact = txtLocalRepContact.Text

        Else
            My.Settings.UserFirstName = txtFirstName.Text
            My.Settings.UserLastName = txtLastName.Text
            My.Settings.UserEmail = UName.Text
            My.Settings.UserCompanyName = txtCompanyName.Text
            My.Settings.UserJobTitle = CmboJobFunction.Text
            My.Settings.UserAddress1 = txtAddress1.Text
            My.Settings.UserAddress2 = txtAddress2.Text
            My.Settings.UserAddressCity = txtCity.Text
            My.Settings.UserPostalZip = txtPostalZip.Text
            My.Settings.UserState = cmboState.Text
            My.Settings.UserPhoneNumber = txtPhoneNumber.Text
            My.Settings.SoftwareProductKeys = LKey.Text
            My.Settings.UserLocalRepCompany = txtLocalRepCompany.Text
            My.Settings.UserLocalRepContact = txtLocalRepContact.Text

            ' The clipboard copy lets the user paste the request into a mail by hand if opening
            ' the mail program fails or is cancelled.
            Dim myClipboard As Microsoft.VisualBasic.MyServices.ClipboardProxy

            ' DeploymentVersion throws when the application has no ClickOnce deployment. The Catch
            ' then builds the same text using the assembly version from My.Application.Info
            ' instead.
            Try
                myClipboard = My.Computer.Clipboard

                myClipboard.SetText("TO: RequestSoftwareKey@vendor.example" & vbNewLine & _
                                    "SUBJECT: Request for AccuValve Insight Software Key" & vbNewLine & vbNewLine & vbNewLine & _
                                    "PLEASE DO NOT ALTER ANY INFORMATION" & vbNewLine & vbNewLine & _
                                    "To edit the form information please" & vbNewLine & _
                                    "Cancel this Email and re-start the AccuValve Insight program." & vbNewLine & _
                                    "This will generate new Email Text with updated information" & vbNewLine & _
                                    "---------------------------------------------------" & vbNewLine & vbNewLine & _
                                    "- - - - - - - - - - -" & vbNewLine & _
                                    txtFirstName.Text & vbNewLine & _
                                    txtLastName.Text & vbNewLine & _
                                    txtCompanyName.Text & vbNewLine & _
                                    txtAddress1.Text & vbNewLine & _
                                    txtAddress2.Text & vbNewLine & _
                                    txtCity.Text & vbNewLine & _
                                    cmboState.Text & vbNewLine & _
                                    txtPostalZip.Text & vbNewLine & _
                                    txtPhoneNumber.Text & vbNewLine & _
                                    CmboJobFunction.Text & vbNewLine & _
                                    txtLocalRepCompany.Text & vbNewLine & _
                                    txtLocalRepContact.Text & vbNewLine & _
                                    My.Application.Info.ProductName & ", " & _
                                    DeploymentVersion() & vbNewLine & _
                                    UName.Text & vbNewLine & _
                                    SerNo.Text & vbNewLine & _
                                    "- - - - - - - - - - -" & vbNewLine)

            Catch ex As Exception
                ' Same text as the Try block except for the version line. An exception raised here
                ' is not caught inside this handler.
                myClipboard = My.Computer.Clipboard

                myClipboard.SetText("TO: RequestSoftwareKey@vendor.example" & vbNewLine & _
                                    "SUBJECT: Request for AccuValve Insight Software Key" & vbNewLine & vbNewLine & vbNewLine & _
                                    "PLEASE DO NOT ALTER ANY INFORMATION" & vbNewLine & vbNewLine & _
                                    "To edit the form information please" & vbNewLine & _
                                    "Cancel this Email and re-start the AccuValve Insight program." & vbNewLine & _
                                    "This will generate new Email Text with updated information" & vbNewLine & _
                                    "---------------------------------------------------" & vbNewLine & vbNewLine & _
                                    "- - - - - - - - - - -" & vbNewLine & _
                                    txtFirstName.Text & vbNewLine & _
                                    txtLastName.Text & vbNewLine & _
                                    txtCompanyName.Text & vbNewLine & _
                                    txtAddress1.Text & vbNewLine & _
                                    txtAddress2.Text & vbNewLine & _
                                    txtCity.Text & vbNewLine & _
                                    cmboState.Text & vbNewLine & _
                                    txtPostalZip.Text & vbNewLine & _
                                    txtPhoneNumber.Text & vbNewLine & _
                                    CmboJobFunction.Text & vbNewLine & _
                                    txtLocalRepCompany.Text & vbNewLine & _
                                    txtLocalRepContact.Text & vbNewLine & _
                                    My.Application.Info.ProductName & ", " & _
                                    My.Application.Info.Version.ToString & vbNewLine & _
                                    UName.Text & vbNewLine & _
                                    SerNo.Text & vbNewLine & _
                                    "- - - - - - - - - - -" & vbNewLine)

            End Try

            ' OK tries to open the default mail program. Cancel jumps straight to the closing
            ' label, leaving only the clipboard copy.
            Dim ReturnValue As MsgBoxResult = MsgBox("The information provided has been saved to your clipboard. " & _
                                                     "Insight can attempt to" & vbNewLine & _
                                                     "generate a Registration Request Email using your Default Email Program." & vbNewLine & vbNewLine & _
                                                     "Once the Email has been generated, you will have an opportunity to send or cancel the" & vbNewLine & _
                                                     "Email." & vbNewLine & vbNewLine & _
                                                     "You will receive your Insight Product Registration Key via return Email once Valdarel" & vbNewLine & _
                                                     "has confirmed the registration information." & vbNewLine & vbNewLine & _
                                                     "Please Click OK to have Insight attempt to generate the Email or Click Cancel to" & vbNewLine & _
                                                     "manually generate an Email using the information saved to your clipboard.", MsgBoxStyle.OkCancel, "Generate Registration Email")
            If ReturnValue = vbCancel Then
                GoTo Skip_Requesting_Product_Key
            Else
                ' String.Format fills the mailto template. Despite their names, strSubject
                ' supplies the recipient for {0} and strMailId supplies the subject for {1}. The
                ' body uses %0A as the URL-encoded line break between fields.
                Try
                    'Define the URL and subject
                    'Note the format in which you specify values for subject and body
                    Dim strUrl As String = "mailto:{0}?subject={1}&body={2}"
                    Dim strSubject As String = "RequestSoftwareKey@vendor.example"
                    Dim strMailId As String = "Request for AccuValve Insight Software Key"
                    ' Field text is inserted without URL encoding. An & typed into a field would
                    ' end the body parameter here, and the KeyPress handlers on those fields
                    ' reject that character.
                    Dim requestInfoBody As String = "TO: RequestSoftwareKey@vendor.example%0ASUBJECT: Request for AccuValve Insight Software Key%0A%0A%0APLEASE DO NOT ALTER ANY INFORMATION%0A%0ATo edit the form information please%0ACancel this Email and re-start the AccuValve Insight program.%0AThis will generate a new Email with updated information%0A---------------------------------------------------%0A%0A- - - - - - - - - - -%0A" & _
                                                    txtFirstName.Text & "%0A" & _
                                    txtLastName.Text & "%0A" & _
                                    txtCompanyName.Text & "%0A" & _
                                    txtAddress1.Text & "%0A" & _
                                    txtAddress2.Text & "%0A" & _
                                    txtCity.Text & "%0A" & _
                                    cmboState.Text & "%0A" & _
                                    txtPostalZip.Text & "%0A" & _
                                    txtPhoneNumber.Text & "%0A" & _
                                    CmboJobFunction.Text & "%0A" & _
                                    txtLocalRepCompany.Text & "%0A" & _
                                    txtLocalRepContact.Text & "%0A" & _
                                    My.Application.Info.ProductName & ", " & _
                                    DeploymentVersion() & "%0A" & _
                                    UName.Text & "%0A" & _
                                    SerNo.Text & "%0A- - - - - - - - - - -%0A"

                    'Open the default e-mail client with
                    Process.Start(String.Format(strUrl, strSubject, strMailId, requestInfoBody))
                Catch ex As Exception
                    ' Second attempt if the first threw, whether from reading the deployment
                    ' version or from Process.Start. It uses the assembly version, and only if
                    ' this one also fails is the error message shown.
                    Try
                        'Define the URL and subject
                        'Note the format in which you specify values for subject and body
                        Dim strUrl As String = "mailto:{0}?subject={1}&body={2}"
                        Dim strSubject As String = "RequestSoftwareKey@vendor.example"
                        Dim strMailId As String = "Request for AccuValve Insight Software Key"
                        Dim requestInfoBody As String = "TO: RequestSoftwareKey@vendor.example%0ASUBJECT: Request for AccuValve Insight Software Key%0A%0A%0APLEASE DO NOT ALTER ANY INFORMATION%0A%0ATo edit the form information please%0ACancel this Email and re-start the AccuValve Insight program.%0AThis will generate a new Email with updated information%0A---------------------------------------------------%0A%0A- - - - - - - - - - -%0A" & _
                                                        txtFirstName.Text & "%0A" & _
                                        txtLastName.Text & "%0A" & _
                                        txtCompanyName.Text & "%0A" & _
                                        txtAddress1.Text & "%0A" & _
                                        txtAddress2.Text & "%0A" & _
                                        txtCity.Text & "%0A" & _
                                        cmboState.Text & "%0A" & _
                                        txtPostalZip.Text & "%0A" & _
                                        txtPhoneNumber.Text & "%0A" & _
                                        CmboJobFunction.Text & "%0A" & _
                                        txtLocalRepCompany.Text & "%0A" & _
                                        txtLocalRepContact.Text & "%0A" & _
                                        My.Application.Info.ProductName & ", " & _
                                        My.Application.Info.Version.ToString & "%0A" & _
                                        UName.Text & "%0A" & _
                                        SerNo.Text & "%0A- - - - - - - - - - -%0A"

                        'Open the default e-mail client with
                        Process.Start(String.Format(strUrl, strSubject, strMailId, requestInfoBody))
                    Catch exx As Exception
                        'Request Software Product Key Via e-mail
                        MsgBox("An ERROR occurred while attempting to open the default Email client. Please contact Valdarel LLC for assistance", MsgBoxStyle.Critical, "ERROR - Email client Not Found")
                        ' DebugModeFlag is a shared flag. When set, the exception text and stack
                        ' trace are shown in addition to the user message.
                        If DebugModeFlag = True Then
                            MsgBox(exx.Message)
                            MsgBox(exx.StackTrace)
                        End If
                    End Try
                End Try
            End If
        End If


' Every path reaches this point, including Cancel. Setting ForceProgramClose True before Close
' makes FormClosed skip the registry writes and the splash screen. With an unconfirmed key,
' FormClosed also closes frmCommunications.
Skip_Requesting_Product_Key:

        ForceProgramClose = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Kept out of cmdRequestKey_Click: where System.Deployment holds no ApplicationDeployment
    ''' (Mono), the type cannot load, and the failure then reaches the handler's Catch.
    ''' </summary>
    Private Function DeploymentVersion() As String
        ' Returns the version of the current deployment as text. Both callers catch its exception
        ' and fall back to My.Application.Info.Version.
        Return My.Application.Deployment.CurrentVersion.ToString
    End Function

    ''' <summary>
    ''' Called from the TextChanged and SelectedIndexChanged handlers, so it re-runs after every
    ''' edit. It enables cmdRequestKey only when the email, last name, company, job function, first
    ''' address line, postal code, state, phone and city are all non-empty. It shows
    ''' lblRequestKeyInfo otherwise, and empty fields get the system window background.
    ''' </summary>
    Public Sub CheckForInput()
        Dim missingInfo As Integer = 0 ' Gets Flipped to 1 if is missing needed text

        If UName.Text = "" Then
            missingInfo = 1
            UName.BackColor = SystemColors.Window
        End If


        If txtFirstName.Text = "" Then
        End If
        If txtLastName.Text = "" Then
            missingInfo = 1
            txtLastName.BackColor = SystemColors.Window
        End If

        If UName.Text = "" Then
            missingInfo = 1
            UName.BackColor = SystemColors.Window
        End If

        If txtCompanyName.Text = "" Then
            missingInfo = 1
            txtCompanyName.BackColor = SystemColors.Window
        End If
        If CmboJobFunction.Text = "" Then
            missingInfo = 1
            CmboJobFunction.BackColor = SystemColors.Window
        End If
        If txtAddress1.Text = "" Then
            missingInfo = 1
            txtAddress1.BackColor = SystemColors.Window
        End If

        If txtPostalZip.Text = "" Then
            missingInfo = 1
            txtPostalZip.BackColor = SystemColors.Window
        End If
        If cmboState.Text = "" Then
            missingInfo = 1
            cmboState.BackColor = SystemColors.Window
        End If
        If txtPhoneNumber.Text = "" Then
            missingInfo = 1
            txtPhoneNumber.BackColor = SystemColors.Window
        End If
        If txtCity.Text = "" Then
            missingInfo = 1
            txtCity.BackColor = SystemColors.Window
        End If

        ' For example, with everything filled except the city, missingInfo is 1, so the request
        ' button is disabled and the hint label stays visible.
        If missingInfo = 1 Then
            cmdRequestKey.Enabled = False
            lblRequestKeyInfo.Visible = True
        Else
            cmdRequestKey.Enabled = False
            cmdRequestKey.Enabled = True
            lblRequestKeyInfo.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Typing &amp; is swallowed by marking the key handled. The same one-line rule guards each
    ''' text field that feeds the mailto body.
    ''' </summary>
    Private Sub txtFirstName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFirstName.KeyPress
        If e.KeyChar = "&" Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Re-validates after each change. During Load every field assignment also lands here, so the
    ''' final button state reflects all the loaded values.
    ''' </summary>
    Private Sub txtFirstName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFirstName.TextChanged
        CheckForInput()
    End Sub

    Private Sub txtLastName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLastName.KeyPress
        If e.KeyChar = "&" Then e.Handled = True
    End Sub

    Private Sub txtLastName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLastName.TextChanged
        CheckForInput()
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so nothing in this class connects it to an event.
    ''' </summary>
    Private Sub txtJobTitle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CheckForInput()
    End Sub



    Private Sub txtAddress1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAddress1.KeyPress
        If e.KeyChar = "&" Then e.Handled = True
    End Sub

    Private Sub txtAddress1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress1.TextChanged
        CheckForInput()
    End Sub

    Private Sub txtAddress2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAddress2.KeyPress
        If e.KeyChar = "&" Then e.Handled = True
    End Sub

    Private Sub txtAddress2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress2.TextChanged
        CheckForInput()
    End Sub

    Private Sub txtPostalZip_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPostalZip.KeyPress
        If e.KeyChar = "&" Then e.Handled = True
    End Sub

    Private Sub txtPostalZip_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPostalZip.TextChanged
        CheckForInput()
    End Sub

    ''' <summary>
    ''' Runs on a selection change. Text typed directly into the combo box does not raise this
    ''' event.
    ''' </summary>
    Private Sub cmboState_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmboState.SelectedIndexChanged
        CheckForInput()
    End Sub

    Private Sub txtPhoneNumber_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPhoneNumber.KeyPress
        If e.KeyChar = "&" Then e.Handled = True
    End Sub

    Private Sub txtPhoneNumber_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPhoneNumber.TextChanged
        CheckForInput()
    End Sub

    ''' <summary>
    ''' SerNo is not among the fields CheckForInput tests. Load sets SerNo before loading the other
    ''' fields, so this first check runs while those fields are still empty.
    ''' </summary>
    Private Sub SerNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SerNo.TextChanged
        CheckForInput()
    End Sub

    Private Sub UName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles UName.KeyPress
        If e.KeyChar = "&" Then e.Handled = True
    End Sub

    Private Sub UName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UName.TextChanged
        CheckForInput()
    End Sub

    Private Sub txtCompanyName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCompanyName.KeyPress
        If e.KeyChar = "&" Then e.Handled = True
    End Sub

    Private Sub txtCompanyName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCompanyName.TextChanged
        CheckForInput()
    End Sub

    Private Sub CmboJobFunction_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmboJobFunction.SelectedIndexChanged
        CheckForInput()
    End Sub

    Private Sub txtCity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCity.KeyPress
        If e.KeyChar = "&" Then e.Handled = True
    End Sub

    Private Sub txtCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCity.TextChanged
        CheckForInput()
    End Sub

    ''' <summary>
    ''' Hides the lock checkbox and menu strip so they do not appear on the printout. It then prints
    ''' the whole window with zero top, left and right margins through the printer chosen in
    ''' PrintDialog1, and restores both controls afterwards.
    ''' </summary>
    Sub PrintRegistrationFrom()
        DialogResult = PrintDialog1.ShowDialog()
        If (DialogResult = Windows.Forms.DialogResult.OK) Then
            ' Saves the checkbox visibility so it can be restored exactly. Load may already have
            ' hidden the checkbox for a confirmed key, and restoring the saved value keeps it
            ' hidden. The menu strip is always restored to visible.
            Dim PrinterButtonState As Boolean = chkLockUnlock.Visible
            chkLockUnlock.Visible = False

            MenuStrip1.Visible = False
            PrintDialog1.PrintToFile = False
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Top = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0
            ' FullWindow prints the form including its title bar and border, not just the client
            ' area.
            PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.FullWindow)

            MenuStrip1.Visible = True
            chkLockUnlock.Visible = PrinterButtonState

        End If
    End Sub

    Private Sub PrintRegistrationFormToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintRegistrationFormToolStripMenuItem1.Click
        PrintingForm = True
        PrintRegistrationFrom()
    End Sub

    ''' <summary>
    ''' Setting the counter to 21 pushes it past the close threshold, so the next timer tick closes
    ''' the form immediately.
    ''' </summary>
    Private Sub lblLoading_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblLoading.DoubleClick
        SecondsCounter = 21
    End Sub


    ''' <summary>
    ''' The local representative fields filter &amp; like the others but have no TextChanged
    ''' handler, so editing them does not re-run CheckForInput.
    ''' </summary>
    Private Sub txtLocalRepCompany_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLocalRepCompany.KeyPress
        If e.KeyChar = "&" Then e.Handled = True
    End Sub

    Private Sub txtLocalRepContact_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLocalRepContact.KeyPress
        If e.KeyChar = "&" Then e.Handled = True
    End Sub

    Private Sub frmSoftwareRegistrationForm1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub
    ''' <summary>
    ''' Copies any old key from the registry into settings and raises the process priority. It then
    ''' gets the machine serial and fills the form from My.Settings. A confirmed key locks the
    ''' fields, passes the owner and key to frmAbout, and can close the form at once. An unconfirmed
    ''' key unlocks the fields and counts a try.
    ''' </summary>
    Private Sub frmSoftwareRegistrationForm1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Registry.GetValue returns Nothing when the value or subkey is absent, so the old key
            ' is only copied when one exists. Any exception from the registry read is ignored.
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "Old Product Key", Nothing) IsNot Nothing Then
                My.Settings.OldSoftwareProductKey = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "Old Product Key", Nothing)

            End If
        Catch ex As Exception
        End Try


        'Tell the operating system to give more priority to our process.
        Dim myProcess As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
        ' Raises the priority of the whole process, not just this form, and the change lasts after
        ' the form closes.
        myProcess.PriorityClass = ProcessPriorityClass.High

        Dim sm As New SecurityManager

        KeyValid = My.Settings.SoftwareProductKeysConfirmed
        If My.Settings.SoftwareProductKeysConfirmed = False Then
            ' Until a key is confirmed, ForceProgramClose stays True, so closing the form writes
            ' nothing to the registry.
            ForceProgramClose = True
        Else
            ForceProgramClose = False
        End If


        Dim SerialNumber As Int64

        ' Must run before the fields are loaded. NewKeySystem can replace
        ' My.Settings.SoftwareProductKeys through updateProductKey, and the reads of that setting
        ' below then see the updated key.
        SerialNumber = NewKeySystem(sm)

        ' The Int64 serial is converted to text on assignment, which also raises
        ' SerNo_TextChanged.
        SerNo.Text = SerialNumber

        lblLoading.Text = ""
        pbLoading.Visible = False
        lblRequestKeyInfo.Visible = True
        tmr1Sec.Enabled = False
        SecondsCounter = 0

        Stat.Text = "Enter Registration Information"
        ' Setting the check state locks the fields and hides the buttons through the
        ' CheckedChanged handler. The two lines after it hide the buttons anyway, covering the
        ' case where the box was already checked and no event fired.
        chkLockUnlock.CheckState = CheckState.Checked
        cmdRequestKey.Visible = False
        BtnReg.Visible = False

        Try
            Dim EnterUName As String = Trim(My.Settings.UserEmail)
            Dim EnterSerNo As String = Trim(SerNo.Text)
            Dim EnterLicKey As String = Trim(My.Settings.SoftwareProductKeys)
            ' ProductKey is a shared value set from the saved key before the form fields are
            ' filled.
            ProductKey = Trim(My.Settings.SoftwareProductKeys)

            txtFirstName.Text = My.Settings.UserFirstName
            txtLastName.Text = My.Settings.UserLastName
            UName.Text = My.Settings.UserEmail
            txtCompanyName.Text = My.Settings.UserCompanyName
            CmboJobFunction.Text = My.Settings.UserJobTitle
            txtAddress1.Text = My.Settings.UserAddress1
            txtAddress2.Text = My.Settings.UserAddress2
            txtCity.Text = My.Settings.UserAddressCity
            txtPostalZip.Text = My.Settings.UserPostalZip
            cmboState.Text = My.Settings.UserState
            txtPhoneNumber.Text = My.Settings.UserPhoneNumber
            txtLocalRepCompany.Text = My.Settings.UserLocalRepCompany
            txtLocalRepContact.Text = My.Settings.UserLocalRepContact

            If False Then
                UName.ReadOnly = True
                LKey.ReadOnly = True

                txtFirstName.ReadOnly = True
                txtLastName.ReadOnly = True
                UName.ReadOnly = True
                txtCompanyName.ReadOnly = True
                CmboJobFunction.Enabled = False
                txtAddress1.ReadOnly = True
                txtAddress2.ReadOnly = True
                txtCity.ReadOnly = True
                txtPostalZip.ReadOnly = True
                cmboState.Enabled = False
                txtPhoneNumber.ReadOnly = True

                txtLocalRepCompany.ReadOnly = True
                txtLocalRepContact.ReadOnly = True
                SerNo.ReadOnly = True

                Stat.Text = "Key Validated."
                lblRequestKeyInfo.Visible = False
                If RegisterButtonTest Then
                    MsgBox("Product Key Accepted.", MsgBoxStyle.Exclamation, "Product Key Accepted")
                End If
                chkLockUnlock.CheckState = CheckState.Checked
                UName.Text = My.Settings.UserEmail
                LKey.Text = My.Settings.SoftwareProductKeys
                frmAbout.lblOwner.Text = UName.Text
                frmAbout.txtDisplaySoftwareKey.Text = LKey.Text
                If frmAbout.DisplayProductKeyInfo = False Then
                    chkLockUnlock.Visible = False
                    cmdRequestKey.Visible = False
                    BtnReg.Visible = False
                    Me.Close()
                End If
                KeyIsValid = True
                NumberOfKeytries = 0
            Else
                ' KeyValid mirrors the confirmed-key setting, which is set only by a successful
                ' register or left from a previous run.
                KeyValid = My.Settings.SoftwareProductKeysConfirmed
                If My.Settings.SoftwareProductKeysConfirmed = True Then

                    UName.ReadOnly = True
                    LKey.ReadOnly = True

                    txtFirstName.ReadOnly = True
                    txtLastName.ReadOnly = True
                    UName.ReadOnly = True
                    txtCompanyName.ReadOnly = True
                    CmboJobFunction.Enabled = False
                    txtAddress1.ReadOnly = True
                    txtAddress2.ReadOnly = True
                    txtCity.ReadOnly = True
                    txtPostalZip.ReadOnly = True
                    cmboState.Enabled = False
                    txtPhoneNumber.ReadOnly = True

                    txtLocalRepCompany.ReadOnly = True
                    txtLocalRepContact.ReadOnly = True
                    SerNo.ReadOnly = True

                    Stat.Text = "Key Validated."
                    lblRequestKeyInfo.Visible = False
                    If RegisterButtonTest Then
                        MsgBox("Product Key Accepted.", MsgBoxStyle.Exclamation, "Product Key Accepted")
                    End If
                    ' Checking the box locks the fields and hides the request and register buttons
                    ' through the change handlers.
                    chkLockUnlock.CheckState = CheckState.Checked
                    UName.Text = My.Settings.UserEmail
                    LKey.Text = My.Settings.SoftwareProductKeys
                    ' Copies the owner email and key into the default frmAbout instance for
                    ' display there.
                    frmAbout.lblOwner.Text = UName.Text
                    frmAbout.txtDisplaySoftwareKey.Text = LKey.Text
                    ' When frmAbout.DisplayProductKeyInfo is False, the form hides its controls
                    ' and closes from Load. A registered copy therefore only stays on this screen
                    ' when the About form asks to display the key.
                    If frmAbout.DisplayProductKeyInfo = False Then
                        chkLockUnlock.Visible = False
                        cmdRequestKey.Visible = False
                        BtnReg.Visible = False
                        Me.Close()
                    End If
                    KeyIsValid = True
                    NumberOfKeytries = 0
                Else
                    ' With no confirmed key, the form is shown. Unchecking the box unlocks the
                    ' fields and shows the request and register buttons through CheckedChanged.
                    ' The explicit assignments that follow repeat the unlocking.
                    Me.Visible = True
                    Stat.Text = "Invalid Key."
                    If RegisterButtonTest Then
                        MsgBox("The Product Key you Entered is not correct.", MsgBoxStyle.Exclamation, "Invalid Product Key")
                    End If
                    chkLockUnlock.CheckState = CheckState.Unchecked
                    UName.ReadOnly = False
                    LKey.ReadOnly = False

                    txtFirstName.ReadOnly = False
                    txtLastName.ReadOnly = False
                    UName.ReadOnly = False
                    txtCompanyName.ReadOnly = False
                    CmboJobFunction.Enabled = True
                    txtAddress1.ReadOnly = False
                    txtAddress2.ReadOnly = False
                    txtCity.ReadOnly = False
                    txtPostalZip.ReadOnly = False
                    cmboState.Enabled = True
                    txtPhoneNumber.ReadOnly = False

                    txtLocalRepCompany.ReadOnly = False
                    txtLocalRepContact.ReadOnly = False

                    KeyIsValid = False
                    ' Counts this load as a failed try. BtnReg_Click continues the same count.
                    NumberOfKeytries = NumberOfKeytries + 1
                    If NumberOfKeytries = 3 Then
                        Me.Close()
                    End If
                End If
            End If
           
        Catch ex As Exception
            ' Exceptions are only shown in debug mode. Otherwise Load stops at the failing step
            ' and the form keeps whatever state it had reached.
            If DebugModeFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Validates the number in LKey and records the outcome in My.Settings. Success sets
    ''' ForceProgramClose False and closes the form, so FormClosed saves the fields and writes the
    ''' registry. Failure clears the stored key and counts a try.
    ''' </summary>
    Private Sub BtnReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReg.Click
        Try
            ' GetComputerMotherdoardSn fills the shared sMBserial. When it matches one of two
            ' fixed values, the key and email boxes are overwritten with fixed values before
            ' validation. Any error while reading the board serial is ignored.
            GetComputerMotherdoardSn()
            If sMBserial = "C0E222PD" Then
                LKey.Text = 25766710331
                UName.Text = "1"
            ElseIf sMBserial = "2UA30317MM" Then
                UName.Text = "1"

            End If
        Catch ex As Exception
        End Try

        Dim serial As Int64
        Try
            ' TryParse rejects empty text, non-digit characters and numbers beyond the Int64
            ' range. For example, "12-34" fails and never reaches CheckEpochKey.
            If (Not Int64.TryParse(LKey.Text, serial)) Then
                MessageBox.Show("Invalid activation key")
                My.Settings.SoftwareProductKeys = ""
                My.Settings.SoftwareProductKeysConfirmed = False
                KeyValid = My.Settings.SoftwareProductKeysConfirmed
                NumberOfKeytries = NumberOfKeytries + 1
                ' Closing here runs FormClosed with ForceProgramClose True, so the registry is
                ' left untouched.
                If NumberOfKeytries > 3 Then
                    ForceProgramClose = True
                    Me.Close()
                End If
                Exit Sub
            End If
            Dim sm As New SecurityManager
            ' SecurityManager.CheckEpochKey alone decides whether the parsed number is accepted.
            ' On success the key text is stored both in settings and in the shared ProductKey.
            If (sm.CheckEpochKey(serial)) Then
                MessageBox.Show("Activation was successful")
                My.Settings.SoftwareProductKeys = LKey.Text
                ProductKey = LKey.Text
                My.Settings.SoftwareProductKeysConfirmed = True
                KeyValid = My.Settings.SoftwareProductKeysConfirmed
                KeyValid = True
                Application.DoEvents()
                ForceProgramClose = False

                Me.Close()
            Else
                ' A rejected key clears the stored key and the confirmed flag, so the next Load
                ' also treats the copy as unregistered.
                MessageBox.Show("Activation was unsuccessful")
                My.Settings.SoftwareProductKeys = ""
                My.Settings.SoftwareProductKeysConfirmed = False
                KeyValid = My.Settings.SoftwareProductKeysConfirmed
                NumberOfKeytries = NumberOfKeytries + 1
                If NumberOfKeytries > 3 Then
                    ForceProgramClose = True
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            If DebugModeFlag Then
                MsgBox(ex.Message)
                MsgBox(ex.StackTrace)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Does nothing unless ForceProgramClose is False. It deletes the application's
    ''' HKEY_CURRENT_USER subkey, passing False so a missing key raises no error, and then writes
    ''' the key, user level, confirmed flag, serial and old key from My.Settings.
    ''' </summary>
    Private Sub RegistryCheck()
        Dim SoftwareKey As String
        If ForceProgramClose = False Then

            SoftwareKey = "Software\Valdarel LLC.\AccuValve Insight"
            My.Computer.Registry.CurrentUser.DeleteSubKey(SoftwareKey, False)


            ' Or evaluates both calls. Because the subkey was just deleted, GetValue returns
            ' Nothing, the Is Nothing test is True, and every value in this method is written
            ' again.
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "Product Key", Nothing) Is Nothing Or My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "Product Key", Nothing) <> My.Settings.SoftwareProductKeys Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "Product Key", My.Settings.SoftwareProductKeys)
            End If


            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "User Level", Nothing) Is Nothing Or My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "User Level", Nothing) <> My.Settings.UserAccessLevel Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", _
                    "User Level", My.Settings.UserAccessLevel)
            End If

            ' The Boolean setting is not one of the registry's numeric or string types, so
            ' SetValue stores its text form, True or False, as a string.
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "Valid Key", Nothing) Is Nothing Or My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "Valid Key", Nothing) <> My.Settings.SoftwareProductKeysConfirmed Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", _
                    "Valid Key", My.Settings.SoftwareProductKeysConfirmed)
            End If


            ' This stored serial is what NewKeySystem compares against
            ' My.Settings.ComputerSerialNumber on the next Load.
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "Serial", Nothing) Is Nothing Or My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "Serial", Nothing) <> My.Settings.ComputerSerialNumber Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", _
                    "Serial", My.Settings.ComputerSerialNumber)
            End If

            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "Old Product Key", Nothing) Is Nothing Or My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "Old Product Key", Nothing) <> My.Settings.OldSoftwareProductKey Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", _
                    "Old Product Key", My.Settings.OldSoftwareProductKey)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Returns the machine serial shown in SerNo. If the registry serial is missing or differs from
    ''' the settings copy, it gets a new one from SecurityManager.getEpochSerial, stores it in both
    ''' places, and migrates any existing product key. Otherwise it returns the registry value
    ''' through Val. For example, on a first run with no stored serial, a new serial is generated.
    ''' On later runs where both copies match, the stored one is returned.
    ''' </summary>
    Private Function NewKeySystem(ByVal sm As SecurityManager) As Int64
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "Serial", Nothing) Is Nothing Or My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "Serial", Nothing) <> My.Settings.ComputerSerialNumber Then

            Dim serial As Int64 = sm.getEpochSerial()
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "Serial", serial)
            My.Settings.ComputerSerialNumber = serial
            ' Migration runs only when a product key already sits in the registry, which happens
            ' when the serial changes after a registration.
            If checkForExistingProductKey() Then
                updateProductKey()
            End If
            Return serial
        Else

            Return Val(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "Serial", Nothing))
        End If
    End Function

    ''' <summary>
    ''' Returns True when the registry holds a Product Key value and False when GetValue returns
    ''' Nothing. The return type is left implicit, so the result is an Object holding a Boolean.
    ''' </summary>
    Private Function checkForExistingProductKey()
        Dim legacyProductKey
        Dim serial
        legacyProductKey = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "Product Key", Nothing)
        serial = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "Serial", Nothing)
        If legacyProductKey Is Nothing Then

            Return False
        Else

            Return True
        End If
    End Function

    ''' <summary>
    ''' Acts only when the key was already confirmed. It saves the current registry key as the old
    ''' key, in settings and, when not empty, in the registry. It then replaces the saved key with
    ''' sm.updateToEpochKey(). Saving comes first so the previous key survives the replacement.
    ''' </summary>
    Private Sub updateProductKey()
        If (My.Settings.SoftwareProductKeysConfirmed) Then
            Dim legacyProductKey
            legacyProductKey = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "Product Key", Nothing)

            Dim sm As New SecurityManager
            My.Settings.OldSoftwareProductKey = legacyProductKey
            ' An empty old key is kept out of the registry, but it is still stored in settings on
            ' the line above.
            If My.Settings.OldSoftwareProductKey <> "" Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Valdarel LLC.\AccuValve Insight", "Old Product Key", My.Settings.OldSoftwareProductKey)
            End If
            My.Settings.SoftwareProductKeys = sm.updateToEpochKey()

        End If
    End Sub

End Class
