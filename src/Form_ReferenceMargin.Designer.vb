<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_ReferenceMargin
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_ReferenceMargin))
        Me.txt_LMLSRP = New System.Windows.Forms.TextBox()
        Me.lbl_LMLSRP = New System.Windows.Forms.Label()
        Me.txt_LMLW = New System.Windows.Forms.TextBox()
        Me.lbl_LMLW = New System.Windows.Forms.Label()
        Me.txt_LMLH = New System.Windows.Forms.TextBox()
        Me.lbl_LMLH = New System.Windows.Forms.Label()
        Me.txt_LMLBHG = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txt_LMSystemC = New System.Windows.Forms.TextBox()
        Me.lbl_LMSystemC = New System.Windows.Forms.Label()
        Me.txt_LMLBTG = New System.Windows.Forms.TextBox()
        Me.lbl_LMLBTG = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txt_LMReferenceMarginSolution = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_LMPeakL = New System.Windows.Forms.TextBox()
        Me.lbl_LMPeakL = New System.Windows.Forms.Label()
        Me.txt_LMUnavailableC = New System.Windows.Forms.TextBox()
        Me.lbl_LMUnavailableC = New System.Windows.Forms.Label()
        Me.btn_LMFormRMBack = New System.Windows.Forms.Button()
        Me.txt_LMReferenceYearThermalGroups = New System.Windows.Forms.TextBox()
        Me.txt_LMReferenceYearHydroGroups = New System.Windows.Forms.TextBox()
        Me.txt_LMReferenceYearWindGroups = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_LMReferenceYearSRPGroups = New System.Windows.Forms.TextBox()
        Me.btn_FormRMSave = New System.Windows.Forms.Button()
        Me.btn_LMReferenceMarginDataExample = New System.Windows.Forms.Button()
        Me.btn_LMReferenceMarginClearData = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_LMLSRP
        '
        Me.txt_LMLSRP.Location = New System.Drawing.Point(12, 218)
        Me.txt_LMLSRP.Name = "txt_LMLSRP"
        Me.txt_LMLSRP.Size = New System.Drawing.Size(100, 20)
        Me.txt_LMLSRP.TabIndex = 54
        '
        'lbl_LMLSRP
        '
        Me.lbl_LMLSRP.AutoSize = True
        Me.lbl_LMLSRP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LMLSRP.Location = New System.Drawing.Point(118, 221)
        Me.lbl_LMLSRP.Name = "lbl_LMLSRP"
        Me.lbl_LMLSRP.Size = New System.Drawing.Size(232, 13)
        Me.lbl_LMLSRP.TabIndex = 53
        Me.lbl_LMLSRP.Text = "Lack of Special Regime Production (%) "
        '
        'txt_LMLW
        '
        Me.txt_LMLW.Location = New System.Drawing.Point(12, 187)
        Me.txt_LMLW.Name = "txt_LMLW"
        Me.txt_LMLW.Size = New System.Drawing.Size(100, 20)
        Me.txt_LMLW.TabIndex = 52
        '
        'lbl_LMLW
        '
        Me.lbl_LMLW.AutoSize = True
        Me.lbl_LMLW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LMLW.Location = New System.Drawing.Point(118, 190)
        Me.lbl_LMLW.Name = "lbl_LMLW"
        Me.lbl_LMLW.Size = New System.Drawing.Size(108, 13)
        Me.lbl_LMLW.TabIndex = 51
        Me.lbl_LMLW.Text = "Lack of Wind (%) "
        '
        'txt_LMLH
        '
        Me.txt_LMLH.Location = New System.Drawing.Point(12, 156)
        Me.txt_LMLH.Name = "txt_LMLH"
        Me.txt_LMLH.Size = New System.Drawing.Size(100, 20)
        Me.txt_LMLH.TabIndex = 50
        '
        'lbl_LMLH
        '
        Me.lbl_LMLH.AutoSize = True
        Me.lbl_LMLH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LMLH.Location = New System.Drawing.Point(118, 159)
        Me.lbl_LMLH.Name = "lbl_LMLH"
        Me.lbl_LMLH.Size = New System.Drawing.Size(92, 13)
        Me.lbl_LMLH.TabIndex = 49
        Me.lbl_LMLH.Text = "Dry regime (%) "
        '
        'txt_LMLBHG
        '
        Me.txt_LMLBHG.Location = New System.Drawing.Point(12, 125)
        Me.txt_LMLBHG.Name = "txt_LMLBHG"
        Me.txt_LMLBHG.Size = New System.Drawing.Size(100, 20)
        Me.txt_LMLBHG.TabIndex = 48
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(118, 128)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(283, 13)
        Me.Label47.TabIndex = 47
        Me.Label47.Text = "Loss of biggest Hydropower units (MW per year) "
        '
        'txt_LMSystemC
        '
        Me.txt_LMSystemC.Location = New System.Drawing.Point(425, 125)
        Me.txt_LMSystemC.Name = "txt_LMSystemC"
        Me.txt_LMSystemC.Size = New System.Drawing.Size(100, 20)
        Me.txt_LMSystemC.TabIndex = 56
        '
        'lbl_LMSystemC
        '
        Me.lbl_LMSystemC.AutoSize = True
        Me.lbl_LMSystemC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LMSystemC.Location = New System.Drawing.Point(531, 128)
        Me.lbl_LMSystemC.Name = "lbl_LMSystemC"
        Me.lbl_LMSystemC.Size = New System.Drawing.Size(162, 13)
        Me.lbl_LMSystemC.TabIndex = 55
        Me.lbl_LMSystemC.Text = "System Capacity - SC (MW)"
        '
        'txt_LMLBTG
        '
        Me.txt_LMLBTG.Location = New System.Drawing.Point(12, 249)
        Me.txt_LMLBTG.Name = "txt_LMLBTG"
        Me.txt_LMLBTG.Size = New System.Drawing.Size(100, 20)
        Me.txt_LMLBTG.TabIndex = 58
        '
        'lbl_LMLBTG
        '
        Me.lbl_LMLBTG.AutoSize = True
        Me.lbl_LMLBTG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LMLBTG.Location = New System.Drawing.Point(118, 252)
        Me.lbl_LMLBTG.Name = "lbl_LMLBTG"
        Me.lbl_LMLBTG.Size = New System.Drawing.Size(299, 13)
        Me.lbl_LMLBTG.TabIndex = 57
        Me.lbl_LMLBTG.Text = "Loss of biggest Thermal power units (MW per year) "
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel1.Controls.Add(Me.txt_LMReferenceMarginSolution)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(26, 22)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(403, 82)
        Me.Panel1.TabIndex = 59
        '
        'txt_LMReferenceMarginSolution
        '
        Me.txt_LMReferenceMarginSolution.Location = New System.Drawing.Point(176, 29)
        Me.txt_LMReferenceMarginSolution.Name = "txt_LMReferenceMarginSolution"
        Me.txt_LMReferenceMarginSolution.Size = New System.Drawing.Size(100, 20)
        Me.txt_LMReferenceMarginSolution.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(50, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "((SC-UC)-PL) / SC ="
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(39, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "="
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "RM"
        '
        'txt_LMPeakL
        '
        Me.txt_LMPeakL.Location = New System.Drawing.Point(425, 157)
        Me.txt_LMPeakL.Name = "txt_LMPeakL"
        Me.txt_LMPeakL.Size = New System.Drawing.Size(100, 20)
        Me.txt_LMPeakL.TabIndex = 61
        '
        'lbl_LMPeakL
        '
        Me.lbl_LMPeakL.AutoSize = True
        Me.lbl_LMPeakL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LMPeakL.Location = New System.Drawing.Point(531, 160)
        Me.lbl_LMPeakL.Name = "lbl_LMPeakL"
        Me.lbl_LMPeakL.Size = New System.Drawing.Size(129, 13)
        Me.lbl_LMPeakL.TabIndex = 60
        Me.lbl_LMPeakL.Text = "Peak Load - PL (MW)"
        '
        'txt_LMUnavailableC
        '
        Me.txt_LMUnavailableC.Location = New System.Drawing.Point(425, 188)
        Me.txt_LMUnavailableC.Name = "txt_LMUnavailableC"
        Me.txt_LMUnavailableC.Size = New System.Drawing.Size(100, 20)
        Me.txt_LMUnavailableC.TabIndex = 63
        '
        'lbl_LMUnavailableC
        '
        Me.lbl_LMUnavailableC.AutoSize = True
        Me.lbl_LMUnavailableC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LMUnavailableC.Location = New System.Drawing.Point(531, 191)
        Me.lbl_LMUnavailableC.Name = "lbl_LMUnavailableC"
        Me.lbl_LMUnavailableC.Size = New System.Drawing.Size(190, 13)
        Me.lbl_LMUnavailableC.TabIndex = 62
        Me.lbl_LMUnavailableC.Text = "Unavailable Capacity - UC (MW)"
        '
        'btn_LMFormRMBack
        '
        Me.btn_LMFormRMBack.Location = New System.Drawing.Point(674, 410)
        Me.btn_LMFormRMBack.Name = "btn_LMFormRMBack"
        Me.btn_LMFormRMBack.Size = New System.Drawing.Size(75, 23)
        Me.btn_LMFormRMBack.TabIndex = 65
        Me.btn_LMFormRMBack.Text = "Back"
        Me.btn_LMFormRMBack.UseVisualStyleBackColor = True
        '
        'txt_LMReferenceYearThermalGroups
        '
        Me.txt_LMReferenceYearThermalGroups.Location = New System.Drawing.Point(13, 28)
        Me.txt_LMReferenceYearThermalGroups.Name = "txt_LMReferenceYearThermalGroups"
        Me.txt_LMReferenceYearThermalGroups.Size = New System.Drawing.Size(100, 20)
        Me.txt_LMReferenceYearThermalGroups.TabIndex = 66
        '
        'txt_LMReferenceYearHydroGroups
        '
        Me.txt_LMReferenceYearHydroGroups.Location = New System.Drawing.Point(13, 55)
        Me.txt_LMReferenceYearHydroGroups.Name = "txt_LMReferenceYearHydroGroups"
        Me.txt_LMReferenceYearHydroGroups.Size = New System.Drawing.Size(100, 20)
        Me.txt_LMReferenceYearHydroGroups.TabIndex = 67
        '
        'txt_LMReferenceYearWindGroups
        '
        Me.txt_LMReferenceYearWindGroups.Location = New System.Drawing.Point(13, 82)
        Me.txt_LMReferenceYearWindGroups.Name = "txt_LMReferenceYearWindGroups"
        Me.txt_LMReferenceYearWindGroups.Size = New System.Drawing.Size(100, 20)
        Me.txt_LMReferenceYearWindGroups.TabIndex = 68
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(119, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(202, 13)
        Me.Label1.TabIndex = 69
        Me.Label1.Text = "Thermal units Intalled Power (MW)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(119, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(230, 13)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "Hydropower units Installed Power (MW)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(119, 85)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(230, 13)
        Me.Label6.TabIndex = 71
        Me.Label6.Text = "Wind power units Installed Power (MW)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(183, 13)
        Me.Label7.TabIndex = 72
        Me.Label7.Text = "Reference year installed power"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.txt_LMReferenceYearSRPGroups)
        Me.Panel2.Controls.Add(Me.txt_LMReferenceYearThermalGroups)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.txt_LMReferenceYearHydroGroups)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.txt_LMReferenceYearWindGroups)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(26, 292)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(396, 141)
        Me.Panel2.TabIndex = 73
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(119, 111)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(157, 13)
        Me.Label8.TabIndex = 74
        Me.Label8.Text = "SRP Installed Power (MW)"
        '
        'txt_LMReferenceYearSRPGroups
        '
        Me.txt_LMReferenceYearSRPGroups.Location = New System.Drawing.Point(13, 108)
        Me.txt_LMReferenceYearSRPGroups.Name = "txt_LMReferenceYearSRPGroups"
        Me.txt_LMReferenceYearSRPGroups.Size = New System.Drawing.Size(100, 20)
        Me.txt_LMReferenceYearSRPGroups.TabIndex = 73
        '
        'btn_FormRMSave
        '
        Me.btn_FormRMSave.Location = New System.Drawing.Point(585, 410)
        Me.btn_FormRMSave.Name = "btn_FormRMSave"
        Me.btn_FormRMSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_FormRMSave.TabIndex = 74
        Me.btn_FormRMSave.Text = "Save"
        Me.btn_FormRMSave.UseVisualStyleBackColor = True
        '
        'btn_LMReferenceMarginDataExample
        '
        Me.btn_LMReferenceMarginDataExample.Location = New System.Drawing.Point(585, 350)
        Me.btn_LMReferenceMarginDataExample.Name = "btn_LMReferenceMarginDataExample"
        Me.btn_LMReferenceMarginDataExample.Size = New System.Drawing.Size(164, 23)
        Me.btn_LMReferenceMarginDataExample.TabIndex = 75
        Me.btn_LMReferenceMarginDataExample.Text = "Data Example"
        Me.btn_LMReferenceMarginDataExample.UseVisualStyleBackColor = True
        '
        'btn_LMReferenceMarginClearData
        '
        Me.btn_LMReferenceMarginClearData.Location = New System.Drawing.Point(585, 379)
        Me.btn_LMReferenceMarginClearData.Name = "btn_LMReferenceMarginClearData"
        Me.btn_LMReferenceMarginClearData.Size = New System.Drawing.Size(164, 23)
        Me.btn_LMReferenceMarginClearData.TabIndex = 76
        Me.btn_LMReferenceMarginClearData.Text = "Clear data"
        Me.btn_LMReferenceMarginClearData.UseVisualStyleBackColor = True
        '
        'Form_ReferenceMargin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(761, 445)
        Me.Controls.Add(Me.btn_LMReferenceMarginClearData)
        Me.Controls.Add(Me.btn_LMReferenceMarginDataExample)
        Me.Controls.Add(Me.btn_FormRMSave)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.btn_LMFormRMBack)
        Me.Controls.Add(Me.txt_LMUnavailableC)
        Me.Controls.Add(Me.lbl_LMUnavailableC)
        Me.Controls.Add(Me.txt_LMPeakL)
        Me.Controls.Add(Me.lbl_LMPeakL)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txt_LMLBTG)
        Me.Controls.Add(Me.lbl_LMLBTG)
        Me.Controls.Add(Me.txt_LMSystemC)
        Me.Controls.Add(Me.lbl_LMSystemC)
        Me.Controls.Add(Me.txt_LMLSRP)
        Me.Controls.Add(Me.lbl_LMLSRP)
        Me.Controls.Add(Me.txt_LMLW)
        Me.Controls.Add(Me.lbl_LMLW)
        Me.Controls.Add(Me.txt_LMLH)
        Me.Controls.Add(Me.lbl_LMLH)
        Me.Controls.Add(Me.txt_LMLBHG)
        Me.Controls.Add(Me.Label47)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form_ReferenceMargin"
        Me.Text = "Form_ReferenceMargin"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_LMLSRP As System.Windows.Forms.TextBox
    Friend WithEvents lbl_LMLSRP As System.Windows.Forms.Label
    Friend WithEvents txt_LMLW As System.Windows.Forms.TextBox
    Friend WithEvents lbl_LMLW As System.Windows.Forms.Label
    Friend WithEvents txt_LMLH As System.Windows.Forms.TextBox
    Friend WithEvents lbl_LMLH As System.Windows.Forms.Label
    Friend WithEvents txt_LMLBHG As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txt_LMSystemC As System.Windows.Forms.TextBox
    Friend WithEvents lbl_LMSystemC As System.Windows.Forms.Label
    Friend WithEvents txt_LMLBTG As System.Windows.Forms.TextBox
    Friend WithEvents lbl_LMLBTG As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txt_LMPeakL As System.Windows.Forms.TextBox
    Friend WithEvents lbl_LMPeakL As System.Windows.Forms.Label
    Friend WithEvents txt_LMReferenceMarginSolution As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_LMUnavailableC As System.Windows.Forms.TextBox
    Friend WithEvents lbl_LMUnavailableC As System.Windows.Forms.Label
    Friend WithEvents btn_LMFormRMBack As System.Windows.Forms.Button
    Friend WithEvents txt_LMReferenceYearThermalGroups As System.Windows.Forms.TextBox
    Friend WithEvents txt_LMReferenceYearHydroGroups As System.Windows.Forms.TextBox
    Friend WithEvents txt_LMReferenceYearWindGroups As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_LMReferenceYearSRPGroups As System.Windows.Forms.TextBox
    Friend WithEvents btn_FormRMSave As System.Windows.Forms.Button
    Friend WithEvents btn_LMReferenceMarginDataExample As System.Windows.Forms.Button
    Friend WithEvents btn_LMReferenceMarginClearData As System.Windows.Forms.Button
End Class
