<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccuNetInfo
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAccuNetInfo))
        Me.Timer1000 = New System.Windows.Forms.Timer(Me.components)
        Me.lblAccuNetId = New System.Windows.Forms.Label()
        Me.rtbTotalizerListing = New System.Windows.Forms.RichTextBox()
        Me.btnUpdateList = New System.Windows.Forms.Button()
        Me.dgvAccuNetNetwork = New System.Windows.Forms.DataGridView()
        Me.AccuNet_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccuNetTagName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccuNetSerialNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccuNetAirflow = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.dgvAccuNetNetwork, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1000
        '
        Me.Timer1000.Interval = 2000
        '
        'lblAccuNetId
        '
        Me.lblAccuNetId.AutoSize = True
        Me.lblAccuNetId.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccuNetId.Location = New System.Drawing.Point(111, 33)
        Me.lblAccuNetId.Name = "lblAccuNetId"
        Me.lblAccuNetId.Size = New System.Drawing.Size(93, 17)
        Me.lblAccuNetId.TabIndex = 1
        Me.lblAccuNetId.Text = "AccuNet ID:"
        '
        'rtbTotalizerListing
        '
        Me.rtbTotalizerListing.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbTotalizerListing.Location = New System.Drawing.Point(12, 407)
        Me.rtbTotalizerListing.Name = "rtbTotalizerListing"
        Me.rtbTotalizerListing.ReadOnly = True
        Me.rtbTotalizerListing.Size = New System.Drawing.Size(1044, 63)
        Me.rtbTotalizerListing.TabIndex = 1
        Me.rtbTotalizerListing.Text = ""
        Me.rtbTotalizerListing.WordWrap = False
        '
        'btnUpdateList
        '
        Me.btnUpdateList.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateList.Location = New System.Drawing.Point(12, 30)
        Me.btnUpdateList.Name = "btnUpdateList"
        Me.btnUpdateList.Size = New System.Drawing.Size(93, 23)
        Me.btnUpdateList.TabIndex = 1
        Me.btnUpdateList.Text = "Update List"
        Me.btnUpdateList.UseVisualStyleBackColor = True
        '
        'dgvAccuNetNetwork
        '
        Me.dgvAccuNetNetwork.AllowUserToAddRows = False
        Me.dgvAccuNetNetwork.AllowUserToDeleteRows = False
        Me.dgvAccuNetNetwork.AllowUserToResizeColumns = False
        Me.dgvAccuNetNetwork.AllowUserToResizeRows = False
        Me.dgvAccuNetNetwork.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvAccuNetNetwork.BackgroundColor = System.Drawing.Color.OldLace
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvAccuNetNetwork.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvAccuNetNetwork.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAccuNetNetwork.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AccuNet_ID, Me.AccuNetTagName, Me.AccuNetSerialNumber, Me.AccuNetAirflow})
        Me.dgvAccuNetNetwork.EnableHeadersVisualStyles = False
        Me.dgvAccuNetNetwork.Location = New System.Drawing.Point(12, 69)
        Me.dgvAccuNetNetwork.MultiSelect = False
        Me.dgvAccuNetNetwork.Name = "dgvAccuNetNetwork"
        Me.dgvAccuNetNetwork.ReadOnly = True
        Me.dgvAccuNetNetwork.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvAccuNetNetwork.ShowCellErrors = False
        Me.dgvAccuNetNetwork.ShowCellToolTips = False
        Me.dgvAccuNetNetwork.ShowEditingIcon = False
        Me.dgvAccuNetNetwork.ShowRowErrors = False
        Me.dgvAccuNetNetwork.Size = New System.Drawing.Size(1044, 292)
        Me.dgvAccuNetNetwork.TabIndex = 0
        Me.dgvAccuNetNetwork.TabStop = False
        '
        'AccuNet_ID
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccuNet_ID.DefaultCellStyle = DataGridViewCellStyle2
        Me.AccuNet_ID.HeaderText = "AccuNet ID"
        Me.AccuNet_ID.Name = "AccuNet_ID"
        Me.AccuNet_ID.ReadOnly = True
        '
        'AccuNetTagName
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccuNetTagName.DefaultCellStyle = DataGridViewCellStyle3
        Me.AccuNetTagName.HeaderText = "Tag Name"
        Me.AccuNetTagName.Name = "AccuNetTagName"
        Me.AccuNetTagName.ReadOnly = True
        '
        'AccuNetSerialNumber
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccuNetSerialNumber.DefaultCellStyle = DataGridViewCellStyle4
        Me.AccuNetSerialNumber.HeaderText = "Serial Number"
        Me.AccuNetSerialNumber.Name = "AccuNetSerialNumber"
        Me.AccuNetSerialNumber.ReadOnly = True
        '
        'AccuNetAirflow
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccuNetAirflow.DefaultCellStyle = DataGridViewCellStyle5
        Me.AccuNetAirflow.HeaderText = "Airflow"
        Me.AccuNetAirflow.Name = "AccuNetAirflow"
        Me.AccuNetAirflow.ReadOnly = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 371)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(458, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "The Complete AccuNet Device Listing Is Available When Connected To The AccuNet To" & _
    "talizer"
        '
        'frmAccuNetInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.OldLace
        Me.ClientSize = New System.Drawing.Size(1068, 403)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dgvAccuNetNetwork)
        Me.Controls.Add(Me.btnUpdateList)
        Me.Controls.Add(Me.rtbTotalizerListing)
        Me.Controls.Add(Me.lblAccuNetId)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAccuNetInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "AccuNet Device Configuration List"
        CType(Me.dgvAccuNetNetwork, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1000 As System.Windows.Forms.Timer
    Friend WithEvents lblAccuNetId As System.Windows.Forms.Label
    Friend WithEvents rtbTotalizerListing As System.Windows.Forms.RichTextBox
    Friend WithEvents btnUpdateList As System.Windows.Forms.Button
    Friend WithEvents dgvAccuNetNetwork As System.Windows.Forms.DataGridView
    Friend WithEvents AccuNet_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccuNetTagName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccuNetSerialNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccuNetAirflow As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
