' Displays a read-only copy of the User Info and Converter pages for printing. On load, the owner
' form's Name decides whether converter or viewer values fill the controls. SelectPage then shows
' one group box and moves it into position. SelectPage never hides anything, so calling
' resetVisibility first keeps earlier boxes from staying visible.
Partial Public Class frmGARVIDEXPrint               'Used to print the output of the User Info and Converter pages. The output is a read-only version of those pages. Cannot be edited.
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The form must be shown with an owner, because Owner.Name is read directly here. An owner
    ''' with any other name leaves all values unloaded.
    ''' </summary>
    Private Sub frmGARVIDEXPrint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Owner.Name = "frmGARVIDEXConverter" Or Owner.Name = "frmGARVIDEXUserInfo" Then
            loadConverterValues()
        ElseIf Owner.Name = "frmGARVIDEXViewer" Or Owner.Name = "frmGARVIDEXInfoViewer" Then
            loadViewerValues()
        End If
    End Sub

    Friend Sub SelectPage(name As String)                           'This sub selects which tab will be displayed.
        ' A name that matches no case changes nothing.
        Select Case name
            Case "tpGARVIDEX6_ID"
                gbIdentification.Visible = True
                gbIdentification.Location = BOX_POINT
            Case "tpGARVIDEX6_aoScale1"
                gbAoScale.Visible = True
                gbAoScale.Location = BOX_POINT
            Case "tpGARVIDEX6_aoCfg1"
                gbAoCfg.Visible = True
                gbAoCfg.Location = BOX_POINT
            Case "tpGARVIDEX6_LFEC"
                gbLFEC.Visible = True
                gbLFEC.Location = BOX_POINT
            Case "tpGARVIDEX6_CFMCh1"
                gbCFMCh1.Visible = True
                gbCFMCh1.Location = BOX_POINT
            Case "tpGARVIDEX6_CFMCh2"
                gbCFMCh2.Visible = True
                gbCFMCh2.Location = BOX_POINT
            Case "tpGARVIDEX6_Flow"
                gbFlow.Visible = True
                gbFlow.Location = BOX_POINT
            Case "tpGARVIDEX6_BACnet"
                gbBACnet.Visible = True
                gbBACnet.Location = BOX_POINT
            Case "tpGARVIDEX6_ControlSettings"
                gbControl.Visible = True
                gbControl.Location = BOX_POINT
            Case "User Info"
                gbUserInfo.Visible = True
                gbUserInfo.Location = BOX_POINT
            ' Unlike the other boxes, the summary sits at (10, 10) rather than BOX_POINT, and its
            ' values load only when this page is chosen.
            Case "Configuration Summary"
                gbConfigSummary.Visible = True
                gbConfigSummary.Location = New Point(10, 10)
                loadConfigSummary()
        End Select
    End Sub

    Friend Sub resetVisibility()                                    'This sub is used to reset the visibility to false
        ' Only the form's top-level controls are hidden; the controls inside each group box keep
        ' their own Visible setting.
        For Each ctrl In Me.Controls
            ctrl.Visible = False
        Next
    End Sub

End Class
