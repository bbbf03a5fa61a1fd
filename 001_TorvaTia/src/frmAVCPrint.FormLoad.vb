' Lays out and fills a print form whose many labels and panels hold device values for output. On
' load, the name of the owning form picks one of two layouts. In the converter layout, a flag on
' frmAVCConverter decides whether the actuator type list, the model options box and two labels
' show. In each viewer layout they are always hidden. Both layouts set the width of
' tbAVC6_DevModelString themselves. Only after the layout is fixed does one of three loaders fill
' in the values, chosen by the same owner name.
Partial Public Class frmAVCPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring the controls WithEvents lets Handles clauses on methods of this class bind to
    ''' their events.
    ''' </summary>
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents lblFHDi2EnableDisable As System.Windows.Forms.Label
    Friend WithEvents lblFHDi1EnableDisable As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents lblFHSashConfiguration As System.Windows.Forms.Label
    Friend WithEvents lblFHAirfoilSlotHeight As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents lblFHBypassOpeningHeight As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents lblFHMaxHorzSashOpenHeight As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents lblFHMaxHorzSashOpenWidth As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents lblFHMaxVertSashOpenHeight As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents lblFHMaxVertSashOpenWidth As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents lblFHMacAddress As System.Windows.Forms.Label
    Friend WithEvents lblFHDataRate As System.Windows.Forms.Label
    Friend WithEvents lblFHAfVolUnits As System.Windows.Forms.Label
    Friend WithEvents lblFHInstanceNumber As System.Windows.Forms.Label
    Friend WithEvents lblFHBacnetDefaultSetpoint As System.Windows.Forms.Label
    Friend WithEvents lblFHAfVelUnits As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents lblFHEsn As System.Windows.Forms.Label
    Friend WithEvents lblFHModelNumber As System.Windows.Forms.Label
    Friend WithEvents lblFHVer As System.Windows.Forms.Label
    Friend WithEvents lblFHTag As System.Windows.Forms.Label
    Friend WithEvents lblFHAvcFullScale As System.Windows.Forms.Label
    Friend WithEvents lblFHDateOfMfg As System.Windows.Forms.Label
    Friend WithEvents lblFHModeOfOperation As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents lblFHPrintDate As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents lblSPMaxVolLimit As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents lblSPMinVolLimit As System.Windows.Forms.Label

    ''' <summary>
    ''' Sets which actuator and model option fields show, based on the screen that opened this one,
    ''' then fills in the values. Me.Owner must be set before loading, because reading its Name
    ''' fails if there is no owner. If the owner's name matches none of the six screens, no values
    ''' are loaded.
    ''' </summary>
    Private Sub frmAVCPrint_Load(sender As System.Windows.Forms.Form, e As System.EventArgs) Handles MyBase.Load
        ' Or evaluates both comparisons, which costs only a second read of Owner.Name; an owner
        ' with either name takes the same branch.
        If Me.Owner.Name = "frmAVCConverter" Or Me.Owner.Name = "frmAVCUserInfo" Then
            ' Mirrors the converter screen's fields, even when the opener is frmAVCUserInfo. The
            ' fields here show when the converter's model parsing shows them there.
            If Not frmAVCConverter.AVC6ModelOptionsShown Then
                Me.cbAVC6_actuatorType.Visible = False
                tbAVC6_ModelOptions.Visible = False
                Label1581.Visible = False
                Label1580.Visible = False
                ' With the option controls hidden, the model string box widens from 55 to 165
                ' pixels, 110 more, while its height stays 20.
                Me.tbAVC6_DevModelString.Size = New Point(165, 20)
            Else
                Me.cbAVC6_actuatorType.Visible = True
                tbAVC6_ModelOptions.Visible = True
                Label1581.Visible = True
                Label1580.Visible = True
                ' Both branches set the size, so the box always ends at a known width, 55 here,
                ' whatever width it had before this load.
                Me.tbAVC6_DevModelString.Size = New Point(55, 20)
            End If
            ' Values are read in only after visibility and size are set, for either opener.
            loadConverterValues()
        ElseIf Me.Owner.Name = "frmAVCViewer" Or Me.Owner.Name = "frmAVCInfoViewer" Or Me.Owner.Name = "frmAVR6Viewer" Or Me.Owner.Name = "frmAVR6InfoViewer" Then
            ' All four viewer openers hide the option controls without checking any flag.
            cbAVC6_actuatorType.Visible = False
            tbAVC6_ModelOptions.Visible = False
            Label1581.Visible = False
            Label1580.Visible = False
            Me.tbAVC6_DevModelString.Size = New Point(165, 20)
            ' The prefix test splits the four names: frmAVR6Viewer and frmAVR6InfoViewer both
            ' start with frmAVR6 and go to loadAVR6ViewerValues, which is passed frmAVR6Viewer in
            ' either case; frmAVCViewer and frmAVCInfoViewer go to loadViewerValues.
            If Me.Owner.Name.StartsWith("frmAVR6") Then loadAVR6ViewerValues(frmAVR6Viewer) Else loadViewerValues()
        End If
    End Sub

End Class
