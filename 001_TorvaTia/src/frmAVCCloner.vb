' A Windows Forms dialog class whose designer-generated half declares its controls: a set of
' checkboxes arranged in group boxes, a create button, labels and a tooltip. Construction runs
' InitializeComponent, and Dispose releases the components container before the base form is
' disposed. Alongside the controls it keeps a counter, a fixed total of 42, a long run of
' Object-typed output fields and a list of strings. These are shared state that any member of the
' class can read and fill.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAVCCloner
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent runs before any other constructor code can touch the control fields,
    ''' which stay Nothing until they are assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is still disposed even when disposing the
        ' component container throws.
        Try
            ' disposing is False on the finalizer path, where only the base call runs, and the
            ' Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses, and
    ''' reassigning one of these fields moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents cbaiScale2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbAiScale1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbPurgeCfg As System.Windows.Forms.CheckBox
    Friend WithEvents cbdiCfg0 As System.Windows.Forms.CheckBox
    Friend WithEvents cbdiCfg1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbFiltc As System.Windows.Forms.CheckBox
    Friend WithEvents cbSashDef As System.Windows.Forms.CheckBox
    Friend WithEvents cbVlvId2 As System.Windows.Forms.CheckBox
    Friend WithEvents cbVlvId1 As System.Windows.Forms.CheckBox
    Friend WithEvents cbCfmBiasSet As System.Windows.Forms.CheckBox
    Friend WithEvents cbActOvr As System.Windows.Forms.CheckBox
    Friend WithEvents lblHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents btnCreateFile As System.Windows.Forms.Button
    Friend WithEvents cbSelectAll As System.Windows.Forms.CheckBox
    Friend WithEvents cbSelectNone As System.Windows.Forms.CheckBox
    Friend WithEvents gbSelectBoxes As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblCheckCount As System.Windows.Forms.Label
    Friend WithEvents gbAO As System.Windows.Forms.GroupBox
    Friend WithEvents gbAI As System.Windows.Forms.GroupBox
    Friend WithEvents gbVAV As System.Windows.Forms.GroupBox
    Friend WithEvents gbCAV As System.Windows.Forms.GroupBox
    Friend WithEvents gbDI As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblModeLabel As System.Windows.Forms.Label
    Friend WithEvents lblMode As System.Windows.Forms.Label
    Friend WithEvents cbdoSet As System.Windows.Forms.CheckBox

    Private checkCount
    Private Const CHECKBOXTOTAL As Integer = 42
    ''' <summary>
    ''' The single As Object clause at the end applies to every name in this list, so each of these
    ''' fields can hold a value of any type.
    ''' </summary>
    Private versionOut, _
            di0cfgOut, _
            di1cfgOut, _
            aiScale1Out, _
            aiScale2Out, _
            aiScale3Out, _
            aiScale4Out, _
            aoCfg1Out, _
            aoCfg2Out, _
            aoCfg3Out, _
            aoCfg4Out, _
            aoScale1Out, _
            aoScale2Out, _
            aoScale3Out, _
            aoScale4Out, _
            cavSetOut, _
            cavSetName0Out, _
            cavSetName1Out, _
            cavSetName2Out, _
            cavSetName3Out, _
            cfmBiasSetOut, _
            vavCfg0Out1, _
            vavCfg0Out2, _
            vavCfg0Out3, _
            vavCfg0Out4, _
            vavCfg0Out5, _
            vavCfg0Out6, _
            vavCfg1Out1, _
            vavCfg1Out2, _
            vavCfg1Out3, _
            vavCfg1Out4, _
            vavCfg1Out5, _
            vavCfg1Out6, _
            vavCfg2Out1, _
            vavCfg2Out2, _
            vavCfg2Out3, _
            vavCfg2Out4, _
            vavCfg2Out5, _
            vavCfg2Out6, _
            vavCfg3Out1, _
            vavCfg3Out2, _
            vavCfg3Out3, _
            vavCfg3Out4, _
            vavCfg3Out5, _
            vavCfg3Out6, _
            bacNetOutDefaultBACnetStpt, _
            bacNetOutBACnetFHStpt, _
            flUnitsOut, _
            devAlrmOut, _
            filterOut, _
            actLimitOut, _
            sashDefOut, _
            purgeOut, _
            doSet _
            As Object
    ''' <summary>
    ''' The initializer creates this list before the constructor body runs, so it starts out empty
    ''' rather than Nothing.
    ''' </summary>
    Private outputList As New List(Of String)
End Class
