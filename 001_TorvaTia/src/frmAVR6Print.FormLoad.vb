' Backs a print form whose Load routine uses the owning form's Name to decide where the displayed
' values come from and how the model area is laid out. For converter and user-info owners, the
' converter's shared AVC6ModelOptionsShown flag decides whether the actuator type and model
' options controls are shown, and then loadConverterValues is called. Viewer owners always hide
' those controls and call loadViewerValues. In each branch the layout changes before the values
' load. The Label and Panel fields are control references shared across the partial class.
Partial Public Class frmAVR6Print
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents, so methods of this class may bind these controls' events with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents lblFHDi2EnableDisable As System.Windows.Forms.Label
    Friend WithEvents lblFHDi1EnableDisable As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As Panel
    Friend WithEvents Label225 As Label
    Friend WithEvents Label226 As Label
    Friend WithEvents Label227 As Label
    Friend WithEvents Label228 As Label
    Friend WithEvents Label229 As Label
    Friend WithEvents Label230 As Label
    Friend WithEvents lblFHSashConfiguration As Label
    Friend WithEvents lblFHAirfoilSlotHeight As Label
    Friend WithEvents Label231 As Label
    Friend WithEvents lblFHBypassOpeningHeight As Label
    Friend WithEvents Label232 As Label
    Friend WithEvents lblFHMaxHorzSashOpenHeight As Label
    Friend WithEvents Label233 As Label
    Friend WithEvents lblFHMaxHorzSashOpenWidth As Label
    Friend WithEvents Label234 As Label
    Friend WithEvents lblFHMaxVertSashOpenHeight As Label
    Friend WithEvents Label235 As Label
    Friend WithEvents lblFHMaxVertSashOpenWidth As Label
    Friend WithEvents Label236 As Label
    Friend WithEvents Label237 As Label
    Friend WithEvents Label238 As Label
    Friend WithEvents Panel18 As Panel
    Friend WithEvents Label239 As Label
    Friend WithEvents lblFHMacAddress As Label
    Friend WithEvents lblFHDataRate As Label
    Friend WithEvents lblFHAfVolUnits As Label
    Friend WithEvents lblFHInstanceNumber As Label
    Friend WithEvents lblFHBacnetDefaultSetpoint As Label
    Friend WithEvents lblFHAfVelUnits As Label
    Friend WithEvents Label240 As Label
    Friend WithEvents Label241 As Label
    Friend WithEvents Label242 As Label
    Friend WithEvents Label243 As Label
    Friend WithEvents Label244 As Label
    Friend WithEvents Label245 As Label
    Friend WithEvents Panel19 As Panel
    Friend WithEvents Label246 As Label
    Friend WithEvents lblFHEsn As Label
    Friend WithEvents lblFHModelNumber As Label
    Friend WithEvents lblFHVer As Label
    Friend WithEvents lblFHTag As Label
    Friend WithEvents lblFHAvcFullScale As Label
    Friend WithEvents lblFHDateOfMfg As Label
    Friend WithEvents lblFHModeOfOperation As Label
    Friend WithEvents Label247 As Label
    Friend WithEvents Label248 As Label
    Friend WithEvents Label249 As Label
    Friend WithEvents Label250 As Label
    Friend WithEvents Label251 As Label
    Friend WithEvents Label252 As Label
    Friend WithEvents Label253 As Label
    Friend WithEvents Panel20 As Panel
    Friend WithEvents lblFHPrintDate As Label
    Friend WithEvents Label254 As Label
    Friend WithEvents Panel22 As Panel
    Friend WithEvents Label256 As Label
    Friend WithEvents lblSPMaxVolLimit As Label
    Friend WithEvents Label261 As Label
    Friend WithEvents Label257 As Label
    Friend WithEvents lblSPMinVolLimit As Label

    ''' <summary>
    ''' Owner must be assigned before this runs, since Owner.Name is read directly. If the owner's
    ''' Name matches none of the four strings, the controls keep their designed state and no values
    ''' are loaded.
    ''' </summary>
    Private Sub frmAVCPrint_Load(sender As Form, e As EventArgs)
        If Me.Owner.Name = "frmAVCConverter" Or Me.Owner.Name = "frmAVCUserInfo" Then
            ' Follows the converter form's fields even when the owner is frmAVCUserInfo. The extra
            ' fields show when the converter's model parsing shows them there.
            If Not frmAVCConverter.AVC6ModelOptionsShown Then
                cbAVC6_actuatorType.Visible = False
                tbAVC6_ModelOptions.Visible = False
                Label1581.Visible = False
                Label1580.Visible = False
                ' With the options hidden, the model string box takes the full 165-pixel width.
                ' Its height stays 20 in every branch.
                tbAVC6_DevModelString.Size = New Point(165, 20)
            Else
                cbAVC6_actuatorType.Visible = True
                tbAVC6_ModelOptions.Visible = True
                Label1581.Visible = True
                Label1580.Visible = True
                ' Narrows the model string box to 55 pixels, 110 less than when hidden, while the
                ' actuator type, options box and their two labels are visible.
                tbAVC6_DevModelString.Size = New Point(55, 20)
            End If
            loadConverterValues()
        ElseIf Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVCInfoViewer" Then
            ' Viewer owners never show the options controls, whatever the converter flag holds.
            cbAVC6_actuatorType.Visible = False
            tbAVC6_ModelOptions.Visible = False
            Label1581.Visible = False
            Label1580.Visible = False
            tbAVC6_DevModelString.Size = New Point(165, 20)
            ' Runs only after the layout is settled, matching the order of the converter branch.
            loadViewerValues()
        End If
    End Sub

End Class
