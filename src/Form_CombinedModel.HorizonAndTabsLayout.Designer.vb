Partial Class Form_CombinedModel
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeHorizonAndTabsLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_CombinedModel))

        DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        DataGridViewTextBoxColumn6.Width = 140

        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(15, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(104, 13)
        Label6.TabIndex = 4
        Label6.Text = "New Power Units"

        Panel_LMdate.BackColor = System.Drawing.Color.LightGray
        Panel_LMdate.Controls.Add(Me.RichTextBox1)
        Panel_LMdate.Controls.Add(Me.Label20)
        Panel_LMdate.Controls.Add(Me.Label19)
        Panel_LMdate.Controls.Add(Me.txt_CMSubset)
        Panel_LMdate.Controls.Add(Me.btn_CombinedModelHorizonTime)
        Panel_LMdate.Controls.Add(Me.Label4)
        Panel_LMdate.Controls.Add(Me.Combo_CMHorizonTime)
        Panel_LMdate.Controls.Add(Me.NumericCMHorizonEnd)
        Panel_LMdate.Controls.Add(Me.Label3)
        Panel_LMdate.Controls.Add(Me.NumericCMHorizonStart)
        Panel_LMdate.Controls.Add(Me.Label1)
        Panel_LMdate.Controls.Add(Me.txt_CombinedModelHorizon)
        Panel_LMdate.Controls.Add(Me.lbl_LMenddate)
        Panel_LMdate.Controls.Add(Me.Label2)
        Panel_LMdate.Controls.Add(Me.lbl_LMstartdate)
        Panel_LMdate.Controls.Add(Me.lbl_LMdate)
        Panel_LMdate.Location = New System.Drawing.Point(73, 6)
        Panel_LMdate.Name = "Panel_LMdate"
        Panel_LMdate.Size = New System.Drawing.Size(521, 206)
        Panel_LMdate.TabIndex = 1

        Me.RichTextBox1.Location = New System.Drawing.Point(309, 58)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(192, 109)
        Me.RichTextBox1.TabIndex = 47
        Me.RichTextBox1.Text = "Trimester 1 - Equivalent to winter months" & Global.Microsoft.VisualBasic.ChrW(10) & "Trimester 2 - Equivalent to s" & _
    "pring months" & Global.Microsoft.VisualBasic.ChrW(10) & "Trimester 3 - Equivalent to summer months" & Global.Microsoft.VisualBasic.ChrW(10) & "Trimeste" & _
    "r 4 - Equivalent to autumn months"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(327, 36)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(82, 13)
        Me.Label20.TabIndex = 46
        Me.Label20.Text = "Trimester (tri)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(145, 90)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 13)
        Me.Label19.TabIndex = 45
        Me.Label19.Text = "Subset"
        '
        'txt_CMSubset
        '
        Me.txt_CMSubset.Location = New System.Drawing.Point(148, 112)
        Me.txt_CMSubset.Name = "txt_CMSubset"
        Me.txt_CMSubset.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMSubset.TabIndex = 44
        '
        'btn_CombinedModelHorizonTime
        '
        Me.btn_CombinedModelHorizonTime.Location = New System.Drawing.Point(443, 172)
        Me.btn_CombinedModelHorizonTime.Name = "btn_CombinedModelHorizonTime"
        Me.btn_CombinedModelHorizonTime.Size = New System.Drawing.Size(75, 23)
        Me.btn_CombinedModelHorizonTime.TabIndex = 43
        Me.btn_CombinedModelHorizonTime.Text = "Save"
        Me.btn_CombinedModelHorizonTime.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(145, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(147, 13)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Unit Commitment time (h)"
        '
        'Combo_CMHorizonTime
        '
        Me.Combo_CMHorizonTime.FormattingEnabled = True
        Me.Combo_CMHorizonTime.Items.AddRange(New Object() {"24", "168"})
        Me.Combo_CMHorizonTime.Location = New System.Drawing.Point(148, 58)
        Me.Combo_CMHorizonTime.Name = "Combo_CMHorizonTime"
        Me.Combo_CMHorizonTime.Size = New System.Drawing.Size(121, 21)
        Me.Combo_CMHorizonTime.TabIndex = 40
        '
        'NumericCMHorizonEnd
        '
        Me.NumericCMHorizonEnd.Location = New System.Drawing.Point(6, 112)
        Me.NumericCMHorizonEnd.Maximum = New Decimal(New Integer() {2083, 0, 0, 0})
        Me.NumericCMHorizonEnd.Minimum = New Decimal(New Integer() {2023, 0, 0, 0})
        Me.NumericCMHorizonEnd.Name = "NumericCMHorizonEnd"
        Me.NumericCMHorizonEnd.Size = New System.Drawing.Size(120, 20)
        Me.NumericCMHorizonEnd.TabIndex = 39
        Me.NumericCMHorizonEnd.Value = New Decimal(New Integer() {2023, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 172)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(116, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "(Starting date included)"
        '
        'NumericCMHorizonStart
        '
        Me.NumericCMHorizonStart.Location = New System.Drawing.Point(6, 58)
        Me.NumericCMHorizonStart.Maximum = New Decimal(New Integer() {2074, 0, 0, 0})
        Me.NumericCMHorizonStart.Minimum = New Decimal(New Integer() {2014, 0, 0, 0})
        Me.NumericCMHorizonStart.Name = "NumericCMHorizonStart"
        Me.NumericCMHorizonStart.Size = New System.Drawing.Size(120, 20)
        Me.NumericCMHorizonStart.TabIndex = 38
        Me.NumericCMHorizonStart.Value = New Decimal(New Integer() {2014, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(25, 159)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Time Horizon "
        '
        'txt_CombinedModelHorizon
        '
        Me.txt_CombinedModelHorizon.Location = New System.Drawing.Point(139, 159)
        Me.txt_CombinedModelHorizon.Name = "txt_CombinedModelHorizon"
        Me.txt_CombinedModelHorizon.Size = New System.Drawing.Size(67, 20)
        Me.txt_CombinedModelHorizon.TabIndex = 6
        '
        'lbl_LMenddate
        '
        Me.lbl_LMenddate.AutoSize = True
        Me.lbl_LMenddate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LMenddate.Location = New System.Drawing.Point(3, 90)
        Me.lbl_LMenddate.Name = "lbl_LMenddate"
        Me.lbl_LMenddate.Size = New System.Drawing.Size(77, 13)
        Me.lbl_LMenddate.TabIndex = 5
        Me.lbl_LMenddate.Text = "Ending Date"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 119)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 4
        '
        'lbl_LMstartdate
        '
        Me.lbl_LMstartdate.AutoSize = True
        Me.lbl_LMstartdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LMstartdate.Location = New System.Drawing.Point(3, 36)
        Me.lbl_LMstartdate.Name = "lbl_LMstartdate"
        Me.lbl_LMstartdate.Size = New System.Drawing.Size(82, 13)
        Me.lbl_LMstartdate.TabIndex = 3
        Me.lbl_LMstartdate.Text = "Starting Date"
        '
        'lbl_LMdate
        '
        Me.lbl_LMdate.AutoSize = True
        Me.lbl_LMdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LMdate.Location = New System.Drawing.Point(15, 0)
        Me.lbl_LMdate.Name = "lbl_LMdate"
        Me.lbl_LMdate.Size = New System.Drawing.Size(170, 13)
        Me.lbl_LMdate.TabIndex = 2
        Me.lbl_LMdate.Text = "Horizon time for the planning"
        '
        'Tab_combinedmodel
        '
        Me.Tab_combinedmodel.Controls.Add(Me.TabPage1)
        Me.Tab_combinedmodel.Controls.Add(Me.TP_CostsUnitsCapacity)
        Me.Tab_combinedmodel.Controls.Add(Me.TabPage12)
        Me.Tab_combinedmodel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tab_combinedmodel.Location = New System.Drawing.Point(0, 0)
        Me.Tab_combinedmodel.Name = "Tab_combinedmodel"
        Me.Tab_combinedmodel.SelectedIndex = 0
        Me.Tab_combinedmodel.Size = New System.Drawing.Size(1163, 706)
        Me.Tab_combinedmodel.TabIndex = 20
        '
        'Form_CombinedModel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1163, 706)
        Me.Controls.Add(Me.Tab_combinedmodel)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form_CombinedModel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.TabPage12.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        CType(Me.dgv_CMSRP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMDemand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP_CostsUnitsCapacity.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.dgv_CMNCoalInvestmentcosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMNGasInvestmentcosts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.dgv_CMECoalVOMcosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMEGasVOMcosts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.dgv_CMNCoalFOMcosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMNGasFOMcosts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.dgv_CMNCoalVOMcosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMNGasVOMcosts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        CType(Me.dgv_CMCorrYears, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.dgv_CMGasModularCapacity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMCoalModularCapacity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.dgv_CMGasInstalledCapacity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.dgv_CMCoalInstalledCapacity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.dgv_CMNGasLifetime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMNCoalLifetime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.dgv_CMNGasFuelCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMEGasFuelCost, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.dgv_CMERunofriverVOMCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMEPumpingVOMCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMELargeHydroVOMCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMEWindVOMCosts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.dgv_CMNRunofriverInvestmentCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMNPumpingInvestmentCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMNLargeHydroInvestmentCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMNWindInvestmentCosts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.dgv_CMNRunofriverFOMCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMNPumpingFOMCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMNLargeHydroFOMCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMNWindFOMCosts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.dgv_CMNRunofriverVOMCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMNPumpingVOMCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMNLargeHydroVOMCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMNWindVOMCosts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.CM_GroupBox.ResumeLayout(False)
        Me.CM_GroupBox.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        CType(Me.dgv_CMSRPInstalledPower, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        CType(Me.dgv_CMRunofRiverInstalledCapacity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMPumpingInstalledCapacity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMHydroInstalledCapacity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMWindInstalledCapacity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        CType(Me.dgv_CMNRunofriverLifetime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMNPumpingLifetime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMNHydroLifetime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMNWindLifetime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        CType(Me.dgv_CMPeakLoad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        CType(Me.dgv_CMInflows, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        CType(Me.dgv_CMWindAvailability, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMRoRAvailability, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.dgv_CMEHydro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMEPumping, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMERunofriver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMEWind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMEGas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMECoal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgv_CMNWind, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMNPumping, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMNRunofriver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMNHydro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMNGas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_CMNCoal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_LMdate.ResumeLayout(False)
        Me.Panel_LMdate.PerformLayout()
        CType(Me.NumericCMHorizonEnd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericCMHorizonStart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_combinedmodel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
