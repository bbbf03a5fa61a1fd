<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFilters
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFilters))
        Me.lblAnalogOutputFilterValue = New System.Windows.Forms.Label()
        Me.lblVolumeFilterValue = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.sliderAnalogOutput = New NationalInstruments.UI.WindowsForms.Slide()
        Me.sliderVolumeFilter = New NationalInstruments.UI.WindowsForms.Slide()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSend = New System.Windows.Forms.Button()
        CType(Me.sliderAnalogOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sliderVolumeFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblAnalogOutputFilterValue
        '
        Me.lblAnalogOutputFilterValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalogOutputFilterValue.Location = New System.Drawing.Point(240, 396)
        Me.lblAnalogOutputFilterValue.Name = "lblAnalogOutputFilterValue"
        Me.lblAnalogOutputFilterValue.Size = New System.Drawing.Size(73, 23)
        Me.lblAnalogOutputFilterValue.TabIndex = 55
        Me.lblAnalogOutputFilterValue.Text = "Label1"
        Me.lblAnalogOutputFilterValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVolumeFilterValue
        '
        Me.lblVolumeFilterValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVolumeFilterValue.Location = New System.Drawing.Point(53, 396)
        Me.lblVolumeFilterValue.Name = "lblVolumeFilterValue"
        Me.lblVolumeFilterValue.Size = New System.Drawing.Size(76, 23)
        Me.lblVolumeFilterValue.TabIndex = 53
        Me.lblVolumeFilterValue.Text = "Label1"
        Me.lblVolumeFilterValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(308, 396)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 23)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = " %  Filtering"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(124, 396)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 23)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = " %  Filtering"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sliderAnalogOutput
        '
        Me.sliderAnalogOutput.BackColor = System.Drawing.Color.White
        Me.sliderAnalogOutput.Border = NationalInstruments.UI.Border.Etched
        Me.sliderAnalogOutput.Caption = "Output Filter"
        Me.sliderAnalogOutput.CaptionBackColor = System.Drawing.Color.Wheat
        Me.sliderAnalogOutput.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sliderAnalogOutput.CaptionForeColor = System.Drawing.Color.Black
        Me.sliderAnalogOutput.CaptionPosition = NationalInstruments.UI.CaptionPosition.Bottom
        Me.sliderAnalogOutput.CaptionVerticalOrientation = NationalInstruments.UI.VerticalCaptionOrientation.UpsideDown
        Me.sliderAnalogOutput.Location = New System.Drawing.Point(228, 12)
        Me.sliderAnalogOutput.Name = "sliderAnalogOutput"
        Me.sliderAnalogOutput.PointerColor = System.Drawing.Color.Black
        Me.sliderAnalogOutput.Range = New NationalInstruments.UI.Range(0.0R, 99.0R)
        Me.sliderAnalogOutput.Size = New System.Drawing.Size(163, 381)
        Me.sliderAnalogOutput.SlideStyle = NationalInstruments.UI.SlideStyle.SunkenWithGrip
        Me.sliderAnalogOutput.TabIndex = 50
        Me.sliderAnalogOutput.ToolTipFormat = New NationalInstruments.UI.FormatString(NationalInstruments.UI.FormatStringMode.Numeric, "F0")
        '
        'sliderVolumeFilter
        '
        Me.sliderVolumeFilter.BackColor = System.Drawing.Color.White
        Me.sliderVolumeFilter.Border = NationalInstruments.UI.Border.Etched
        Me.sliderVolumeFilter.Caption = "Volume Filter"
        Me.sliderVolumeFilter.CaptionBackColor = System.Drawing.Color.Wheat
        Me.sliderVolumeFilter.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sliderVolumeFilter.CaptionForeColor = System.Drawing.Color.Black
        Me.sliderVolumeFilter.CaptionPosition = NationalInstruments.UI.CaptionPosition.Bottom
        Me.sliderVolumeFilter.FillBackColor = System.Drawing.Color.SpringGreen
        Me.sliderVolumeFilter.FillColor = System.Drawing.Color.SpringGreen
        Me.sliderVolumeFilter.Location = New System.Drawing.Point(44, 12)
        Me.sliderVolumeFilter.Name = "sliderVolumeFilter"
        Me.sliderVolumeFilter.PointerColor = System.Drawing.Color.Black
        Me.sliderVolumeFilter.Range = New NationalInstruments.UI.Range(0.0R, 99.0R)
        Me.sliderVolumeFilter.Size = New System.Drawing.Size(163, 381)
        Me.sliderVolumeFilter.SlideStyle = NationalInstruments.UI.SlideStyle.SunkenWithGrip
        Me.sliderVolumeFilter.TabIndex = 48
        Me.sliderVolumeFilter.ToolTipFormat = New NationalInstruments.UI.FormatString(NationalInstruments.UI.FormatStringMode.Numeric, "F0")
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(257, 433)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(170, 27)
        Me.btnCancel.TabIndex = 51
        Me.btnCancel.Text = "Cancel Change"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.Visible = False
        '
        'btnSend
        '
        Me.btnSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSend.BackColor = System.Drawing.Color.Gold
        Me.btnSend.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSend.Location = New System.Drawing.Point(257, 466)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(170, 27)
        Me.btnSend.TabIndex = 52
        Me.btnSend.Text = "Update Device"
        Me.btnSend.UseVisualStyleBackColor = False
        Me.btnSend.Visible = False
        '
        'frmFilters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.OldLace
        Me.ClientSize = New System.Drawing.Size(447, 506)
        Me.Controls.Add(Me.lblAnalogOutputFilterValue)
        Me.Controls.Add(Me.lblVolumeFilterValue)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sliderAnalogOutput)
        Me.Controls.Add(Me.sliderVolumeFilter)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSend)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFilters"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Adjust GARVIDEX3000 Filters"
        CType(Me.sliderAnalogOutput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sliderVolumeFilter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblAnalogOutputFilterValue As System.Windows.Forms.Label
    Friend WithEvents lblVolumeFilterValue As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sliderAnalogOutput As NationalInstruments.UI.WindowsForms.Slide
    Friend WithEvents sliderVolumeFilter As NationalInstruments.UI.WindowsForms.Slide
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSend As System.Windows.Forms.Button
End Class
