<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_ReferenceMarginCombinedModel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_ReferenceMarginCombinedModel))
        Me.btn_CMReferenceMarginClearData = New System.Windows.Forms.Button()
        Me.btn_CMReferenceMarginDataExample = New System.Windows.Forms.Button()
        Me.btn_FormRMCMSave = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txt_CMReferenceYearSRPGroups = New System.Windows.Forms.TextBox()
        Me.txt_CMReferenceYearThermalGroups = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txt_CMReferenceYearHydroGroups = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txt_CMReferenceYearWindGroups = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn_CMFormRMBack = New System.Windows.Forms.Button()
        Me.txt_CMUnavailableC = New System.Windows.Forms.TextBox()
        Me.lbl_LMUnavailableC = New System.Windows.Forms.Label()
        Me.txt_CMPeakL = New System.Windows.Forms.TextBox()
        Me.lbl_LMPeakL = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txt_CMReferenceMarginSolution = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_CMLBTG = New System.Windows.Forms.TextBox()
        Me.lbl_LMLBTG = New System.Windows.Forms.Label()
        Me.txt_CMSystemC = New System.Windows.Forms.TextBox()
        Me.lbl_LMSystemC = New System.Windows.Forms.Label()
        Me.txt_CMLSRP = New System.Windows.Forms.TextBox()
        Me.lbl_LMLSRP = New System.Windows.Forms.Label()
        Me.txt_CMLW = New System.Windows.Forms.TextBox()
        Me.lbl_LMLW = New System.Windows.Forms.Label()
        Me.txt_CMLH = New System.Windows.Forms.TextBox()
        Me.lbl_LMLH = New System.Windows.Forms.Label()
        Me.txt_CMLBHG = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_CMReferenceMarginClearData
        '
        Me.btn_CMReferenceMarginClearData.Location = New System.Drawing.Point(586, 380)
        Me.btn_CMReferenceMarginClearData.Name = "btn_CMReferenceMarginClearData"
        Me.btn_CMReferenceMarginClearData.Size = New System.Drawing.Size(164, 23)
        Me.btn_CMReferenceMarginClearData.TabIndex = 98
        Me.btn_CMReferenceMarginClearData.Text = "Clear data"
        Me.btn_CMReferenceMarginClearData.UseVisualStyleBackColor = True
        '
        'btn_CMReferenceMarginDataExample
        '
        Me.btn_CMReferenceMarginDataExample.Location = New System.Drawing.Point(586, 351)
        Me.btn_CMReferenceMarginDataExample.Name = "btn_CMReferenceMarginDataExample"
        Me.btn_CMReferenceMarginDataExample.Size = New System.Drawing.Size(164, 23)
        Me.btn_CMReferenceMarginDataExample.TabIndex = 97
        Me.btn_CMReferenceMarginDataExample.Text = "Data Example"
        Me.btn_CMReferenceMarginDataExample.UseVisualStyleBackColor = True
        '
        'btn_FormRMCMSave
        '
        Me.btn_FormRMCMSave.Location = New System.Drawing.Point(586, 411)
        Me.btn_FormRMCMSave.Name = "btn_FormRMCMSave"
        Me.btn_FormRMCMSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_FormRMCMSave.TabIndex = 96
        Me.btn_FormRMCMSave.Text = "Save"
        Me.btn_FormRMCMSave.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.txt_CMReferenceYearSRPGroups)
        Me.Panel2.Controls.Add(Me.txt_CMReferenceYearThermalGroups)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.txt_CMReferenceYearHydroGroups)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.txt_CMReferenceYearWindGroups)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Location = New System.Drawing.Point(27, 293)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(396, 141)
        Me.Panel2.TabIndex = 95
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
        'txt_CMReferenceYearSRPGroups
        '
        Me.txt_CMReferenceYearSRPGroups.Location = New System.Drawing.Point(13, 108)
        Me.txt_CMReferenceYearSRPGroups.Name = "txt_CMReferenceYearSRPGroups"
        Me.txt_CMReferenceYearSRPGroups.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMReferenceYearSRPGroups.TabIndex = 73
        '
        'txt_CMReferenceYearThermalGroups
        '
        Me.txt_CMReferenceYearThermalGroups.Location = New System.Drawing.Point(13, 28)
        Me.txt_CMReferenceYearThermalGroups.Name = "txt_CMReferenceYearThermalGroups"
        Me.txt_CMReferenceYearThermalGroups.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMReferenceYearThermalGroups.TabIndex = 66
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
        'txt_CMReferenceYearHydroGroups
        '
        Me.txt_CMReferenceYearHydroGroups.Location = New System.Drawing.Point(13, 55)
        Me.txt_CMReferenceYearHydroGroups.Name = "txt_CMReferenceYearHydroGroups"
        Me.txt_CMReferenceYearHydroGroups.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMReferenceYearHydroGroups.TabIndex = 67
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
        'txt_CMReferenceYearWindGroups
        '
        Me.txt_CMReferenceYearWindGroups.Location = New System.Drawing.Point(13, 82)
        Me.txt_CMReferenceYearWindGroups.Name = "txt_CMReferenceYearWindGroups"
        Me.txt_CMReferenceYearWindGroups.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMReferenceYearWindGroups.TabIndex = 68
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
        'btn_CMFormRMBack
        '
        Me.btn_CMFormRMBack.Location = New System.Drawing.Point(675, 411)
        Me.btn_CMFormRMBack.Name = "btn_CMFormRMBack"
        Me.btn_CMFormRMBack.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMFormRMBack.TabIndex = 94
        Me.btn_CMFormRMBack.Text = "Back"
        Me.btn_CMFormRMBack.UseVisualStyleBackColor = True
        '
        'txt_CMUnavailableC
        '
        Me.txt_CMUnavailableC.Location = New System.Drawing.Point(426, 189)
        Me.txt_CMUnavailableC.Name = "txt_CMUnavailableC"
        Me.txt_CMUnavailableC.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMUnavailableC.TabIndex = 93
        '
        'lbl_LMUnavailableC
        '
        Me.lbl_LMUnavailableC.AutoSize = True
        Me.lbl_LMUnavailableC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LMUnavailableC.Location = New System.Drawing.Point(532, 192)
        Me.lbl_LMUnavailableC.Name = "lbl_LMUnavailableC"
        Me.lbl_LMUnavailableC.Size = New System.Drawing.Size(190, 13)
        Me.lbl_LMUnavailableC.TabIndex = 92
        Me.lbl_LMUnavailableC.Text = "Unavailable Capacity - UC (MW)"
        '
        'txt_CMPeakL
        '
        Me.txt_CMPeakL.Location = New System.Drawing.Point(426, 158)
        Me.txt_CMPeakL.Name = "txt_CMPeakL"
        Me.txt_CMPeakL.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMPeakL.TabIndex = 91
        '
        'lbl_LMPeakL
        '
        Me.lbl_LMPeakL.AutoSize = True
        Me.lbl_LMPeakL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LMPeakL.Location = New System.Drawing.Point(532, 161)
        Me.lbl_LMPeakL.Name = "lbl_LMPeakL"
        Me.lbl_LMPeakL.Size = New System.Drawing.Size(129, 13)
        Me.lbl_LMPeakL.TabIndex = 90
        Me.lbl_LMPeakL.Text = "Peak Load - PL (MW)"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel1.Controls.Add(Me.txt_CMReferenceMarginSolution)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(27, 23)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(403, 82)
        Me.Panel1.TabIndex = 89
        '
        'txt_CMReferenceMarginSolution
        '
        Me.txt_CMReferenceMarginSolution.Location = New System.Drawing.Point(176, 29)
        Me.txt_CMReferenceMarginSolution.Name = "txt_CMReferenceMarginSolution"
        Me.txt_CMReferenceMarginSolution.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMReferenceMarginSolution.TabIndex = 3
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
        'txt_CMLBTG
        '
        Me.txt_CMLBTG.Location = New System.Drawing.Point(13, 250)
        Me.txt_CMLBTG.Name = "txt_CMLBTG"
        Me.txt_CMLBTG.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMLBTG.TabIndex = 88
        '
        'lbl_LMLBTG
        '
        Me.lbl_LMLBTG.AutoSize = True
        Me.lbl_LMLBTG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LMLBTG.Location = New System.Drawing.Point(119, 253)
        Me.lbl_LMLBTG.Name = "lbl_LMLBTG"
        Me.lbl_LMLBTG.Size = New System.Drawing.Size(299, 13)
        Me.lbl_LMLBTG.TabIndex = 87
        Me.lbl_LMLBTG.Text = "Loss of biggest Thermal power units (MW per year) "
        '
        'txt_CMSystemC
        '
        Me.txt_CMSystemC.Location = New System.Drawing.Point(426, 126)
        Me.txt_CMSystemC.Name = "txt_CMSystemC"
        Me.txt_CMSystemC.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMSystemC.TabIndex = 86
        '
        'lbl_LMSystemC
        '
        Me.lbl_LMSystemC.AutoSize = True
        Me.lbl_LMSystemC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LMSystemC.Location = New System.Drawing.Point(532, 129)
        Me.lbl_LMSystemC.Name = "lbl_LMSystemC"
        Me.lbl_LMSystemC.Size = New System.Drawing.Size(162, 13)
        Me.lbl_LMSystemC.TabIndex = 85
        Me.lbl_LMSystemC.Text = "System Capacity - SC (MW)"
        '
        'txt_CMLSRP
        '
        Me.txt_CMLSRP.Location = New System.Drawing.Point(13, 219)
        Me.txt_CMLSRP.Name = "txt_CMLSRP"
        Me.txt_CMLSRP.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMLSRP.TabIndex = 84
        '
        'lbl_LMLSRP
        '
        Me.lbl_LMLSRP.AutoSize = True
        Me.lbl_LMLSRP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LMLSRP.Location = New System.Drawing.Point(119, 222)
        Me.lbl_LMLSRP.Name = "lbl_LMLSRP"
        Me.lbl_LMLSRP.Size = New System.Drawing.Size(232, 13)
        Me.lbl_LMLSRP.TabIndex = 83
        Me.lbl_LMLSRP.Text = "Lack of Special Regime Production (%) "
        '
        'txt_CMLW
        '
        Me.txt_CMLW.Location = New System.Drawing.Point(13, 188)
        Me.txt_CMLW.Name = "txt_CMLW"
        Me.txt_CMLW.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMLW.TabIndex = 82
        '
        'lbl_LMLW
        '
        Me.lbl_LMLW.AutoSize = True
        Me.lbl_LMLW.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LMLW.Location = New System.Drawing.Point(119, 191)
        Me.lbl_LMLW.Name = "lbl_LMLW"
        Me.lbl_LMLW.Size = New System.Drawing.Size(108, 13)
        Me.lbl_LMLW.TabIndex = 81
        Me.lbl_LMLW.Text = "Lack of Wind (%) "
        '
        'txt_CMLH
        '
        Me.txt_CMLH.Location = New System.Drawing.Point(13, 157)
        Me.txt_CMLH.Name = "txt_CMLH"
        Me.txt_CMLH.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMLH.TabIndex = 80
        '
        'lbl_LMLH
        '
        Me.lbl_LMLH.AutoSize = True
        Me.lbl_LMLH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LMLH.Location = New System.Drawing.Point(119, 160)
        Me.lbl_LMLH.Name = "lbl_LMLH"
        Me.lbl_LMLH.Size = New System.Drawing.Size(92, 13)
        Me.lbl_LMLH.TabIndex = 79
        Me.lbl_LMLH.Text = "Dry regime (%) "
        '
        'txt_CMLBHG
        '
        Me.txt_CMLBHG.Location = New System.Drawing.Point(13, 126)
        Me.txt_CMLBHG.Name = "txt_CMLBHG"
        Me.txt_CMLBHG.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMLBHG.TabIndex = 78
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(119, 129)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(283, 13)
        Me.Label47.TabIndex = 77
        Me.Label47.Text = "Loss of biggest Hydropower units (MW per year) "
        '
        'Form_ReferenceMarginCombinedModel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(764, 446)
        Me.Controls.Add(Me.btn_CMReferenceMarginClearData)
        Me.Controls.Add(Me.btn_CMReferenceMarginDataExample)
        Me.Controls.Add(Me.btn_FormRMCMSave)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.btn_CMFormRMBack)
        Me.Controls.Add(Me.txt_CMUnavailableC)
        Me.Controls.Add(Me.lbl_LMUnavailableC)
        Me.Controls.Add(Me.txt_CMPeakL)
        Me.Controls.Add(Me.lbl_LMPeakL)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txt_CMLBTG)
        Me.Controls.Add(Me.lbl_LMLBTG)
        Me.Controls.Add(Me.txt_CMSystemC)
        Me.Controls.Add(Me.lbl_LMSystemC)
        Me.Controls.Add(Me.txt_CMLSRP)
        Me.Controls.Add(Me.lbl_LMLSRP)
        Me.Controls.Add(Me.txt_CMLW)
        Me.Controls.Add(Me.lbl_LMLW)
        Me.Controls.Add(Me.txt_CMLH)
        Me.Controls.Add(Me.lbl_LMLH)
        Me.Controls.Add(Me.txt_CMLBHG)
        Me.Controls.Add(Me.Label47)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form_ReferenceMarginCombinedModel"
        Me.Text = "Form_ReferenceMarginCombinedModel"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_CMReferenceMarginClearData As System.Windows.Forms.Button
    Friend WithEvents btn_CMReferenceMarginDataExample As System.Windows.Forms.Button
    Friend WithEvents btn_FormRMCMSave As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_CMReferenceYearSRPGroups As System.Windows.Forms.TextBox
    Friend WithEvents txt_CMReferenceYearThermalGroups As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_CMReferenceYearHydroGroups As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_CMReferenceYearWindGroups As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_CMFormRMBack As System.Windows.Forms.Button
    Friend WithEvents txt_CMUnavailableC As System.Windows.Forms.TextBox
    Friend WithEvents lbl_LMUnavailableC As System.Windows.Forms.Label
    Friend WithEvents txt_CMPeakL As System.Windows.Forms.TextBox
    Friend WithEvents lbl_LMPeakL As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txt_CMReferenceMarginSolution As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_CMLBTG As System.Windows.Forms.TextBox
    Friend WithEvents lbl_LMLBTG As System.Windows.Forms.Label
    Friend WithEvents txt_CMSystemC As System.Windows.Forms.TextBox
    Friend WithEvents lbl_LMSystemC As System.Windows.Forms.Label
    Friend WithEvents txt_CMLSRP As System.Windows.Forms.TextBox
    Friend WithEvents lbl_LMLSRP As System.Windows.Forms.Label
    Friend WithEvents txt_CMLW As System.Windows.Forms.TextBox
    Friend WithEvents lbl_LMLW As System.Windows.Forms.Label
    Friend WithEvents txt_CMLH As System.Windows.Forms.TextBox
    Friend WithEvents lbl_LMLH As System.Windows.Forms.Label
    Friend WithEvents txt_CMLBHG As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
End Class
