<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FileCrypt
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FileCrypt))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.Pbar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.frmStat = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.Enc_But = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.Dec_But = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.frmKeyword = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.OK_But = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.frmInput = New System.Windows.Forms.TextBox
        Me.frmInputGroup = New System.Windows.Forms.GroupBox
        Me.frmInputBrowse = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.frmOutputBrowse = New System.Windows.Forms.Button
        Me.frmOutput = New System.Windows.Forms.TextBox
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.frmInputGroup.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Pbar1, Me.frmStat})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 134)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(436, 22)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Pbar1
        '
        Me.Pbar1.Name = "Pbar1"
        Me.Pbar1.Size = New System.Drawing.Size(200, 16)
        '
        'frmStat
        '
        Me.frmStat.Name = "frmStat"
        Me.frmStat.Size = New System.Drawing.Size(51, 17)
        Me.frmStat.Text = "Waiting."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Enc_But, Me.ToolStripSeparator1, Me.Dec_But, Me.ToolStripSeparator2, Me.ToolStripLabel1, Me.frmKeyword, Me.ToolStripSeparator3, Me.OK_But, Me.ToolStripSeparator4})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 109)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(436, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'Enc_But
        '
        Me.Enc_But.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Enc_But.Image = CType(resources.GetObject("Enc_But.Image"), System.Drawing.Image)
        Me.Enc_But.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Enc_But.Name = "Enc_But"
        Me.Enc_But.Size = New System.Drawing.Size(50, 22)
        Me.Enc_But.Text = "Encode"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'Dec_But
        '
        Me.Dec_But.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Dec_But.Image = CType(resources.GetObject("Dec_But.Image"), System.Drawing.Image)
        Me.Dec_But.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Dec_But.Name = "Dec_But"
        Me.Dec_But.Size = New System.Drawing.Size(51, 22)
        Me.Dec_But.Text = "Decode"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripLabel1.Text = "Keyword:"
        '
        'frmKeyword
        '
        Me.frmKeyword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.frmKeyword.Name = "frmKeyword"
        Me.frmKeyword.Size = New System.Drawing.Size(150, 25)
        Me.frmKeyword.Text = "MyKeyword"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'OK_But
        '
        Me.OK_But.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.OK_But.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.OK_But.Image = CType(resources.GetObject("OK_But.Image"), System.Drawing.Image)
        Me.OK_But.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OK_But.Name = "OK_But"
        Me.OK_But.Size = New System.Drawing.Size(27, 22)
        Me.OK_But.Text = "OK"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'frmInput
        '
        Me.frmInput.Location = New System.Drawing.Point(6, 17)
        Me.frmInput.Name = "frmInput"
        Me.frmInput.Size = New System.Drawing.Size(335, 20)
        Me.frmInput.TabIndex = 2
        '
        'frmInputGroup
        '
        Me.frmInputGroup.Controls.Add(Me.frmInputBrowse)
        Me.frmInputGroup.Controls.Add(Me.frmInput)
        Me.frmInputGroup.Location = New System.Drawing.Point(12, 12)
        Me.frmInputGroup.Name = "frmInputGroup"
        Me.frmInputGroup.Size = New System.Drawing.Size(412, 43)
        Me.frmInputGroup.TabIndex = 3
        Me.frmInputGroup.TabStop = False
        Me.frmInputGroup.Text = "Input File"
        '
        'frmInputBrowse
        '
        Me.frmInputBrowse.Location = New System.Drawing.Point(347, 15)
        Me.frmInputBrowse.Name = "frmInputBrowse"
        Me.frmInputBrowse.Size = New System.Drawing.Size(59, 23)
        Me.frmInputBrowse.TabIndex = 4
        Me.frmInputBrowse.Text = "Browse"
        Me.frmInputBrowse.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.frmOutputBrowse)
        Me.GroupBox1.Controls.Add(Me.frmOutput)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 61)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(412, 43)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Output File"
        '
        'frmOutputBrowse
        '
        Me.frmOutputBrowse.Location = New System.Drawing.Point(347, 15)
        Me.frmOutputBrowse.Name = "frmOutputBrowse"
        Me.frmOutputBrowse.Size = New System.Drawing.Size(59, 23)
        Me.frmOutputBrowse.TabIndex = 4
        Me.frmOutputBrowse.Text = "Browse"
        Me.frmOutputBrowse.UseVisualStyleBackColor = True
        '
        'frmOutput
        '
        Me.frmOutput.Location = New System.Drawing.Point(6, 17)
        Me.frmOutput.Name = "frmOutput"
        Me.frmOutput.Size = New System.Drawing.Size(335, 20)
        Me.frmOutput.TabIndex = 2
        '
        'FileCrypt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(436, 156)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.frmInputGroup)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FileCrypt"
        Me.ShowInTaskbar = False
        Me.Text = "FileCrypt"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.frmInputGroup.ResumeLayout(False)
        Me.frmInputGroup.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Pbar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents frmInput As System.Windows.Forms.TextBox
    Friend WithEvents frmInputGroup As System.Windows.Forms.GroupBox
    Friend WithEvents frmInputBrowse As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents frmOutputBrowse As System.Windows.Forms.Button
    Friend WithEvents frmOutput As System.Windows.Forms.TextBox
    Friend WithEvents Enc_But As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Dec_But As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents frmKeyword As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OK_But As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents frmStat As System.Windows.Forms.ToolStripStatusLabel
End Class
