<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuestionBox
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQuestionBox))
    Me.btn1QuestionBox = New System.Windows.Forms.Button()
    Me.btn2QuestionBox = New System.Windows.Forms.Button()
    Me.btn3QuestionBox = New System.Windows.Forms.Button()
    Me.btn4QuestionBox = New System.Windows.Forms.Button()
    Me.lblQuestionBoxQuestion = New System.Windows.Forms.Label()
    Me.PictureBox1 = New System.Windows.Forms.PictureBox()
    CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
    Me.SuspendLayout
    '
    'btn1QuestionBox
    '
    Me.btn1QuestionBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    Me.btn1QuestionBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.btn1QuestionBox.Location = New System.Drawing.Point(26, 96)
    Me.btn1QuestionBox.Name = "btn1QuestionBox"
    Me.btn1QuestionBox.Size = New System.Drawing.Size(75, 23)
    Me.btn1QuestionBox.TabIndex = 0
    Me.btn1QuestionBox.Text = "Button1"
    Me.btn1QuestionBox.UseVisualStyleBackColor = true
    '
    'btn2QuestionBox
    '
    Me.btn2QuestionBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    Me.btn2QuestionBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.btn2QuestionBox.Location = New System.Drawing.Point(107, 96)
    Me.btn2QuestionBox.Name = "btn2QuestionBox"
    Me.btn2QuestionBox.Size = New System.Drawing.Size(75, 23)
    Me.btn2QuestionBox.TabIndex = 1
    Me.btn2QuestionBox.Text = "Button2"
    Me.btn2QuestionBox.UseVisualStyleBackColor = true
    '
    'btn3QuestionBox
    '
    Me.btn3QuestionBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    Me.btn3QuestionBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.btn3QuestionBox.Location = New System.Drawing.Point(188, 96)
    Me.btn3QuestionBox.Name = "btn3QuestionBox"
    Me.btn3QuestionBox.Size = New System.Drawing.Size(75, 23)
    Me.btn3QuestionBox.TabIndex = 2
    Me.btn3QuestionBox.Text = "Button3"
    Me.btn3QuestionBox.UseVisualStyleBackColor = true
    '
    'btn4QuestionBox
    '
    Me.btn4QuestionBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
    Me.btn4QuestionBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.btn4QuestionBox.Location = New System.Drawing.Point(269, 96)
    Me.btn4QuestionBox.Name = "btn4QuestionBox"
    Me.btn4QuestionBox.Size = New System.Drawing.Size(75, 23)
    Me.btn4QuestionBox.TabIndex = 3
    Me.btn4QuestionBox.Text = "Button4"
    Me.btn4QuestionBox.UseVisualStyleBackColor = true
    '
    'lblQuestionBoxQuestion
    '
    Me.lblQuestionBoxQuestion.AutoEllipsis = true
    Me.lblQuestionBoxQuestion.AutoSize = true
    Me.lblQuestionBoxQuestion.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.lblQuestionBoxQuestion.Location = New System.Drawing.Point(50, 9)
    Me.lblQuestionBoxQuestion.MaximumSize = New System.Drawing.Size(700, 1900)
    Me.lblQuestionBoxQuestion.Name = "lblQuestionBoxQuestion"
    Me.lblQuestionBoxQuestion.Size = New System.Drawing.Size(51, 17)
    Me.lblQuestionBoxQuestion.TabIndex = 4
    Me.lblQuestionBoxQuestion.Text = "Label1"
    '
    'PictureBox1
    '
    Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    Me.PictureBox1.Image = My.Resources.Resources.MessageBoxInfo
    Me.PictureBox1.InitialImage = Nothing
    Me.PictureBox1.Location = New System.Drawing.Point(12, 9)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(31, 31)
    Me.PictureBox1.TabIndex = 5
    Me.PictureBox1.TabStop = false
    Me.PictureBox1.Visible = false
    '
    'frmQuestionBox
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.AutoSize = true
    Me.BackColor = System.Drawing.SystemColors.Window
    Me.ClientSize = New System.Drawing.Size(354, 133)
    Me.Controls.Add(Me.PictureBox1)
    Me.Controls.Add(Me.lblQuestionBoxQuestion)
    Me.Controls.Add(Me.btn4QuestionBox)
    Me.Controls.Add(Me.btn3QuestionBox)
    Me.Controls.Add(Me.btn2QuestionBox)
    Me.Controls.Add(Me.btn1QuestionBox)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
    Me.MaximizeBox = false
    Me.MaximumSize = New System.Drawing.Size(850, 2000)
    Me.MinimizeBox = false
    Me.Name = "frmQuestionBox"
    Me.ShowIcon = false
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "frmQuestionBox"
    CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
    Me.ResumeLayout(false)
    Me.PerformLayout

End Sub
    Friend WithEvents btn1QuestionBox As System.Windows.Forms.Button
    Friend WithEvents btn2QuestionBox As System.Windows.Forms.Button
    Friend WithEvents btn3QuestionBox As System.Windows.Forms.Button
    Friend WithEvents btn4QuestionBox As System.Windows.Forms.Button
    Friend WithEvents lblQuestionBoxQuestion As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
