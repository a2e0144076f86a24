<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Ramps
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Ramps))
        Me.Label31 = New System.Windows.Forms.Label
        Me.dgv_SMRampUp = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label1 = New System.Windows.Forms.Label
        Me.dgv_SMRampDown = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label2 = New System.Windows.Forms.Label
        Me.dgv_SMShutdownRamp = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label3 = New System.Windows.Forms.Label
        Me.dgv_SMStartupRamp = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button1 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btn_ClearRampUp = New System.Windows.Forms.Button
        Me.btn_SaveRampUp = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btn_ClearRampDown = New System.Windows.Forms.Button
        Me.btn_SaveRampDown = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.btn_ClearStartUpRamp = New System.Windows.Forms.Button
        Me.btn_SaveStartUpRamp = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.btn_ClearShutDownRamp = New System.Windows.Forms.Button
        Me.btn_SaveShutDownRamp = New System.Windows.Forms.Button
        CType(Me.dgv_SMRampUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_SMRampDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_SMShutdownRamp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_SMStartupRamp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(13, 10)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(59, 13)
        Me.Label31.TabIndex = 43
        Me.Label31.Text = "Ramp Up"
        '
        'dgv_SMRampUp
        '
        Me.dgv_SMRampUp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMRampUp.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.dgv_SMRampUp.Location = New System.Drawing.Point(16, 26)
        Me.dgv_SMRampUp.Name = "dgv_SMRampUp"
        Me.dgv_SMRampUp.RowHeadersVisible = False
        Me.dgv_SMRampUp.Size = New System.Drawing.Size(243, 191)
        Me.dgv_SMRampUp.TabIndex = 42
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 120
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Capacity (MW)"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 120
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "Ramp Down"
        '
        'dgv_SMRampDown
        '
        Me.dgv_SMRampDown.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMRampDown.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.dgv_SMRampDown.Location = New System.Drawing.Point(13, 26)
        Me.dgv_SMRampDown.Name = "dgv_SMRampDown"
        Me.dgv_SMRampDown.RowHeadersVisible = False
        Me.dgv_SMRampDown.Size = New System.Drawing.Size(243, 191)
        Me.dgv_SMRampDown.TabIndex = 44
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 120
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Capacity (MW)"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 120
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 13)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "ShutDown Ramp"
        '
        'dgv_SMShutdownRamp
        '
        Me.dgv_SMShutdownRamp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMShutdownRamp.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.dgv_SMShutdownRamp.Location = New System.Drawing.Point(14, 27)
        Me.dgv_SMShutdownRamp.Name = "dgv_SMShutdownRamp"
        Me.dgv_SMShutdownRamp.RowHeadersVisible = False
        Me.dgv_SMShutdownRamp.Size = New System.Drawing.Size(243, 191)
        Me.dgv_SMShutdownRamp.TabIndex = 48
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 120
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Capacity (MW)"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 120
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 13)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "StartUp Ramp"
        '
        'dgv_SMStartupRamp
        '
        Me.dgv_SMStartupRamp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_SMStartupRamp.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.dgv_SMStartupRamp.Location = New System.Drawing.Point(14, 27)
        Me.dgv_SMStartupRamp.Name = "dgv_SMStartupRamp"
        Me.dgv_SMStartupRamp.RowHeadersVisible = False
        Me.dgv_SMStartupRamp.Size = New System.Drawing.Size(243, 191)
        Me.dgv_SMStartupRamp.TabIndex = 46
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Units"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 120
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Capacity (MW)"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 120
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(777, 573)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 50
        Me.Button1.Text = "Back"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(377, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(419, 242)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 51
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btn_ClearRampUp)
        Me.Panel1.Controls.Add(Me.btn_SaveRampUp)
        Me.Panel1.Controls.Add(Me.dgv_SMRampUp)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Location = New System.Drawing.Point(12, 29)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(276, 259)
        Me.Panel1.TabIndex = 52
        '
        'btn_ClearRampUp
        '
        Me.btn_ClearRampUp.Location = New System.Drawing.Point(184, 223)
        Me.btn_ClearRampUp.Name = "btn_ClearRampUp"
        Me.btn_ClearRampUp.Size = New System.Drawing.Size(75, 23)
        Me.btn_ClearRampUp.TabIndex = 45
        Me.btn_ClearRampUp.Text = "Clear"
        Me.btn_ClearRampUp.UseVisualStyleBackColor = True
        '
        'btn_SaveRampUp
        '
        Me.btn_SaveRampUp.Location = New System.Drawing.Point(103, 223)
        Me.btn_SaveRampUp.Name = "btn_SaveRampUp"
        Me.btn_SaveRampUp.Size = New System.Drawing.Size(75, 23)
        Me.btn_SaveRampUp.TabIndex = 44
        Me.btn_SaveRampUp.Text = "Save"
        Me.btn_SaveRampUp.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btn_ClearRampDown)
        Me.Panel2.Controls.Add(Me.btn_SaveRampDown)
        Me.Panel2.Controls.Add(Me.dgv_SMRampDown)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(12, 307)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(276, 259)
        Me.Panel2.TabIndex = 53
        '
        'btn_ClearRampDown
        '
        Me.btn_ClearRampDown.Location = New System.Drawing.Point(181, 224)
        Me.btn_ClearRampDown.Name = "btn_ClearRampDown"
        Me.btn_ClearRampDown.Size = New System.Drawing.Size(75, 23)
        Me.btn_ClearRampDown.TabIndex = 47
        Me.btn_ClearRampDown.Text = "Clear"
        Me.btn_ClearRampDown.UseVisualStyleBackColor = True
        '
        'btn_SaveRampDown
        '
        Me.btn_SaveRampDown.Location = New System.Drawing.Point(100, 224)
        Me.btn_SaveRampDown.Name = "btn_SaveRampDown"
        Me.btn_SaveRampDown.Size = New System.Drawing.Size(75, 23)
        Me.btn_SaveRampDown.TabIndex = 46
        Me.btn_SaveRampDown.Text = "Save"
        Me.btn_SaveRampDown.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.btn_ClearStartUpRamp)
        Me.Panel3.Controls.Add(Me.btn_SaveStartUpRamp)
        Me.Panel3.Controls.Add(Me.dgv_SMStartupRamp)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Location = New System.Drawing.Point(294, 307)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(276, 259)
        Me.Panel3.TabIndex = 54
        '
        'btn_ClearStartUpRamp
        '
        Me.btn_ClearStartUpRamp.Location = New System.Drawing.Point(182, 224)
        Me.btn_ClearStartUpRamp.Name = "btn_ClearStartUpRamp"
        Me.btn_ClearStartUpRamp.Size = New System.Drawing.Size(75, 23)
        Me.btn_ClearStartUpRamp.TabIndex = 49
        Me.btn_ClearStartUpRamp.Text = "Clear"
        Me.btn_ClearStartUpRamp.UseVisualStyleBackColor = True
        '
        'btn_SaveStartUpRamp
        '
        Me.btn_SaveStartUpRamp.Location = New System.Drawing.Point(101, 224)
        Me.btn_SaveStartUpRamp.Name = "btn_SaveStartUpRamp"
        Me.btn_SaveStartUpRamp.Size = New System.Drawing.Size(75, 23)
        Me.btn_SaveStartUpRamp.TabIndex = 48
        Me.btn_SaveStartUpRamp.Text = "Save"
        Me.btn_SaveStartUpRamp.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.btn_ClearShutDownRamp)
        Me.Panel4.Controls.Add(Me.btn_SaveShutDownRamp)
        Me.Panel4.Controls.Add(Me.dgv_SMShutdownRamp)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Location = New System.Drawing.Point(576, 307)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(276, 259)
        Me.Panel4.TabIndex = 55
        '
        'btn_ClearShutDownRamp
        '
        Me.btn_ClearShutDownRamp.Location = New System.Drawing.Point(182, 224)
        Me.btn_ClearShutDownRamp.Name = "btn_ClearShutDownRamp"
        Me.btn_ClearShutDownRamp.Size = New System.Drawing.Size(75, 23)
        Me.btn_ClearShutDownRamp.TabIndex = 51
        Me.btn_ClearShutDownRamp.Text = "Clear"
        Me.btn_ClearShutDownRamp.UseVisualStyleBackColor = True
        '
        'btn_SaveShutDownRamp
        '
        Me.btn_SaveShutDownRamp.Location = New System.Drawing.Point(101, 224)
        Me.btn_SaveShutDownRamp.Name = "btn_SaveShutDownRamp"
        Me.btn_SaveShutDownRamp.Size = New System.Drawing.Size(75, 23)
        Me.btn_SaveShutDownRamp.TabIndex = 50
        Me.btn_SaveShutDownRamp.Text = "Save"
        Me.btn_SaveShutDownRamp.UseVisualStyleBackColor = True
        '
        'Form_Ramps
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(863, 608)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form_Ramps"
        Me.Text = "Form_Ramps"
        CType(Me.dgv_SMRampUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_SMRampDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_SMShutdownRamp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_SMStartupRamp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents dgv_SMRampUp As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgv_SMRampDown As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dgv_SMShutdownRamp As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dgv_SMStartupRamp As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btn_ClearRampUp As System.Windows.Forms.Button
    Friend WithEvents btn_SaveRampUp As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btn_ClearRampDown As System.Windows.Forms.Button
    Friend WithEvents btn_SaveRampDown As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btn_ClearStartUpRamp As System.Windows.Forms.Button
    Friend WithEvents btn_SaveStartUpRamp As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btn_ClearShutDownRamp As System.Windows.Forms.Button
    Friend WithEvents btn_SaveShutDownRamp As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
