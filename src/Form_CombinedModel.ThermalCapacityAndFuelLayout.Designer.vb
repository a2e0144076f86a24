Partial Class Form_CombinedModel
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeThermalCapacityAndFuelLayout()
        Me.dgv_CMNCoalInvestmentcosts.Size = New System.Drawing.Size(244, 177)
        Me.dgv_CMNCoalInvestmentcosts.TabIndex = 0
        Me.Column2.HeaderText = "Name"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 120
        Me.Column3.HeaderText = "Cost"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 120
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(272, 25)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(98, 13)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "Gas power units"
        Me.dgv_CMNGasInvestmentcosts.AllowUserToAddRows = False
        Me.dgv_CMNGasInvestmentcosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNGasInvestmentcosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column4, Me.Column5})
        Me.dgv_CMNGasInvestmentcosts.Location = New System.Drawing.Point(275, 41)
        Me.dgv_CMNGasInvestmentcosts.Name = "dgv_CMNGasInvestmentcosts"
        Me.dgv_CMNGasInvestmentcosts.RowHeadersVisible = False
        Me.dgv_CMNGasInvestmentcosts.Size = New System.Drawing.Size(244, 177)
        Me.dgv_CMNGasInvestmentcosts.TabIndex = 1
        Me.Column4.HeaderText = "Name"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 120
        Me.Column5.HeaderText = "Cost"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 120
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(9, 25)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(101, 13)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Coal power units"
        Me.Panel9.BackColor = System.Drawing.Color.LightGray
        Me.Panel9.Controls.Add(Me.btn_CMECoalVOMCostsSave)
        Me.Panel9.Controls.Add(Me.btn_CMECoalVOMCostsClear)
        Me.Panel9.Controls.Add(Me.btn_CMEGasVOMCostsSave)
        Me.Panel9.Controls.Add(Me.btn_CMEGasVOMCostsClear)
        Me.Panel9.Controls.Add(Me.Label45)
        Me.Panel9.Controls.Add(Me.dgv_CMECoalVOMcosts)
        Me.Panel9.Controls.Add(Me.Label46)
        Me.Panel9.Controls.Add(Me.dgv_CMEGasVOMcosts)
        Me.Panel9.Controls.Add(Me.Label47)
        Me.Panel9.Location = New System.Drawing.Point(23, 312)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(532, 250)
        Me.Panel9.TabIndex = 9
        Me.btn_CMECoalVOMCostsSave.Location = New System.Drawing.Point(100, 224)
        Me.btn_CMECoalVOMCostsSave.Name = "btn_CMECoalVOMCostsSave"
        Me.btn_CMECoalVOMCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMECoalVOMCostsSave.TabIndex = 10
        Me.btn_CMECoalVOMCostsSave.Text = "Save"
        Me.btn_CMECoalVOMCostsSave.UseVisualStyleBackColor = True
        Me.btn_CMECoalVOMCostsClear.Location = New System.Drawing.Point(181, 224)
        Me.btn_CMECoalVOMCostsClear.Name = "btn_CMECoalVOMCostsClear"
        Me.btn_CMECoalVOMCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMECoalVOMCostsClear.TabIndex = 9
        Me.btn_CMECoalVOMCostsClear.Text = "Clear"
        Me.btn_CMECoalVOMCostsClear.UseVisualStyleBackColor = True
        Me.btn_CMEGasVOMCostsSave.Location = New System.Drawing.Point(363, 224)
        Me.btn_CMEGasVOMCostsSave.Name = "btn_CMEGasVOMCostsSave"
        Me.btn_CMEGasVOMCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMEGasVOMCostsSave.TabIndex = 8
        Me.btn_CMEGasVOMCostsSave.Text = "Save"
        Me.btn_CMEGasVOMCostsSave.UseVisualStyleBackColor = True
        Me.btn_CMEGasVOMCostsClear.Location = New System.Drawing.Point(444, 224)
        Me.btn_CMEGasVOMCostsClear.Name = "btn_CMEGasVOMCostsClear"
        Me.btn_CMEGasVOMCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMEGasVOMCostsClear.TabIndex = 7
        Me.btn_CMEGasVOMCostsClear.Text = "Clear"
        Me.btn_CMEGasVOMCostsClear.UseVisualStyleBackColor = True
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(9, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(248, 13)
        Me.Label45.TabIndex = 6
        Me.Label45.Text = "Existent Thermal Units Variable O&&M costs"
        Me.dgv_CMECoalVOMcosts.AllowUserToAddRows = False
        Me.dgv_CMECoalVOMcosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMECoalVOMcosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45})
        Me.dgv_CMECoalVOMcosts.Location = New System.Drawing.Point(12, 42)
        Me.dgv_CMECoalVOMcosts.Name = "dgv_CMECoalVOMcosts"
        Me.dgv_CMECoalVOMcosts.RowHeadersVisible = False
        Me.dgv_CMECoalVOMcosts.Size = New System.Drawing.Size(244, 176)
        Me.dgv_CMECoalVOMcosts.TabIndex = 0
        Me.DataGridViewTextBoxColumn44.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Width = 120
        Me.DataGridViewTextBoxColumn45.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Width = 120
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(272, 26)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(98, 13)
        Me.Label46.TabIndex = 5
        Me.Label46.Text = "Gas power units"
        Me.dgv_CMEGasVOMcosts.AllowUserToAddRows = False
        Me.dgv_CMEGasVOMcosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMEGasVOMcosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47})
        Me.dgv_CMEGasVOMcosts.Location = New System.Drawing.Point(275, 42)
        Me.dgv_CMEGasVOMcosts.Name = "dgv_CMEGasVOMcosts"
        Me.dgv_CMEGasVOMcosts.RowHeadersVisible = False
        Me.dgv_CMEGasVOMcosts.Size = New System.Drawing.Size(244, 176)
        Me.dgv_CMEGasVOMcosts.TabIndex = 1
        Me.DataGridViewTextBoxColumn46.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Width = 120
        Me.DataGridViewTextBoxColumn47.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Width = 120
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(9, 26)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(101, 13)
        Me.Label47.TabIndex = 4
        Me.Label47.Text = "Coal power units"
        Me.Panel5.BackColor = System.Drawing.Color.LightGray
        Me.Panel5.Controls.Add(Me.btn_CMNCoalFOMCostsSave)
        Me.Panel5.Controls.Add(Me.btn_CMNCoalFOMCostsClear)
        Me.Panel5.Controls.Add(Me.btn_CMNGasFOMCostsSave)
        Me.Panel5.Controls.Add(Me.btn_CMNGasFOMCostsClear)
        Me.Panel5.Controls.Add(Me.Label29)
        Me.Panel5.Controls.Add(Me.dgv_CMNCoalFOMcosts)
        Me.Panel5.Controls.Add(Me.Label30)
        Me.Panel5.Controls.Add(Me.dgv_CMNGasFOMcosts)
        Me.Panel5.Controls.Add(Me.Label31)
        Me.Panel5.Location = New System.Drawing.Point(571, 312)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(532, 250)
        Me.Panel5.TabIndex = 7
        Me.btn_CMNCoalFOMCostsSave.Location = New System.Drawing.Point(100, 224)
        Me.btn_CMNCoalFOMCostsSave.Name = "btn_CMNCoalFOMCostsSave"
        Me.btn_CMNCoalFOMCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNCoalFOMCostsSave.TabIndex = 10
        Me.btn_CMNCoalFOMCostsSave.Text = "Save"
        Me.btn_CMNCoalFOMCostsSave.UseVisualStyleBackColor = True
        Me.btn_CMNCoalFOMCostsClear.Location = New System.Drawing.Point(181, 224)
        Me.btn_CMNCoalFOMCostsClear.Name = "btn_CMNCoalFOMCostsClear"
        Me.btn_CMNCoalFOMCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNCoalFOMCostsClear.TabIndex = 9
        Me.btn_CMNCoalFOMCostsClear.Text = "Clear"
        Me.btn_CMNCoalFOMCostsClear.UseVisualStyleBackColor = True
        Me.btn_CMNGasFOMCostsSave.Location = New System.Drawing.Point(363, 224)
        Me.btn_CMNGasFOMCostsSave.Name = "btn_CMNGasFOMCostsSave"
        Me.btn_CMNGasFOMCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNGasFOMCostsSave.TabIndex = 8
        Me.btn_CMNGasFOMCostsSave.Text = "Save"
        Me.btn_CMNGasFOMCostsSave.UseVisualStyleBackColor = True
        Me.btn_CMNGasFOMCostsClear.Location = New System.Drawing.Point(444, 224)
        Me.btn_CMNGasFOMCostsClear.Name = "btn_CMNGasFOMCostsClear"
        Me.btn_CMNGasFOMCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNGasFOMCostsClear.TabIndex = 7
        Me.btn_CMNGasFOMCostsClear.Text = "Clear"
        Me.btn_CMNGasFOMCostsClear.UseVisualStyleBackColor = True
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(9, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(211, 13)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "New Thermal Units Fixes O&&M costs"
        Me.dgv_CMNCoalFOMcosts.AllowUserToAddRows = False
        Me.dgv_CMNCoalFOMcosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNCoalFOMcosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21})
        Me.dgv_CMNCoalFOMcosts.Location = New System.Drawing.Point(12, 42)
        Me.dgv_CMNCoalFOMcosts.Name = "dgv_CMNCoalFOMcosts"
        Me.dgv_CMNCoalFOMcosts.RowHeadersVisible = False
        Me.dgv_CMNCoalFOMcosts.Size = New System.Drawing.Size(244, 176)
        Me.dgv_CMNCoalFOMcosts.TabIndex = 0
        Me.DataGridViewTextBoxColumn20.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 120
        Me.DataGridViewTextBoxColumn21.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 120
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(272, 23)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(98, 13)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "Gas power units"
        Me.dgv_CMNGasFOMcosts.AllowUserToAddRows = False
        Me.dgv_CMNGasFOMcosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNGasFOMcosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23})
        Me.dgv_CMNGasFOMcosts.Location = New System.Drawing.Point(275, 43)
        Me.dgv_CMNGasFOMcosts.Name = "dgv_CMNGasFOMcosts"
        Me.dgv_CMNGasFOMcosts.RowHeadersVisible = False
        Me.dgv_CMNGasFOMcosts.Size = New System.Drawing.Size(244, 175)
        Me.dgv_CMNGasFOMcosts.TabIndex = 1
        Me.DataGridViewTextBoxColumn22.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 120
        Me.DataGridViewTextBoxColumn23.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 120
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(9, 23)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(101, 13)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "Coal power units"
        Me.Panel8.BackColor = System.Drawing.Color.LightGray
        Me.Panel8.Controls.Add(Me.btn_CMNCoalVOMCostsSave)
        Me.Panel8.Controls.Add(Me.btn_CMNCoalVOMCostsClear)
        Me.Panel8.Controls.Add(Me.btn_CMNGasVOMCostsSave)
        Me.Panel8.Controls.Add(Me.btn_CMNGasVOMCostsClear)
        Me.Panel8.Controls.Add(Me.Label42)
        Me.Panel8.Controls.Add(Me.dgv_CMNCoalVOMcosts)
        Me.Panel8.Controls.Add(Me.Label43)
        Me.Panel8.Controls.Add(Me.dgv_CMNGasVOMcosts)
        Me.Panel8.Controls.Add(Me.Label44)
        Me.Panel8.Location = New System.Drawing.Point(571, 30)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(532, 250)
        Me.Panel8.TabIndex = 8
        Me.btn_CMNCoalVOMCostsSave.Location = New System.Drawing.Point(100, 224)
        Me.btn_CMNCoalVOMCostsSave.Name = "btn_CMNCoalVOMCostsSave"
        Me.btn_CMNCoalVOMCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNCoalVOMCostsSave.TabIndex = 10
        Me.btn_CMNCoalVOMCostsSave.Text = "Save"
        Me.btn_CMNCoalVOMCostsSave.UseVisualStyleBackColor = True
        Me.btn_CMNCoalVOMCostsClear.Location = New System.Drawing.Point(181, 224)
        Me.btn_CMNCoalVOMCostsClear.Name = "btn_CMNCoalVOMCostsClear"
        Me.btn_CMNCoalVOMCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNCoalVOMCostsClear.TabIndex = 9
        Me.btn_CMNCoalVOMCostsClear.Text = "Clear"
        Me.btn_CMNCoalVOMCostsClear.UseVisualStyleBackColor = True
        Me.btn_CMNGasVOMCostsSave.Location = New System.Drawing.Point(363, 224)
        Me.btn_CMNGasVOMCostsSave.Name = "btn_CMNGasVOMCostsSave"
        Me.btn_CMNGasVOMCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNGasVOMCostsSave.TabIndex = 8
        Me.btn_CMNGasVOMCostsSave.Text = "Save"
        Me.btn_CMNGasVOMCostsSave.UseVisualStyleBackColor = True
        Me.btn_CMNGasVOMCostsClear.Location = New System.Drawing.Point(444, 224)
        Me.btn_CMNGasVOMCostsClear.Name = "btn_CMNGasVOMCostsClear"
        Me.btn_CMNGasVOMCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNGasVOMCostsClear.TabIndex = 7
        Me.btn_CMNGasVOMCostsClear.Text = "Clear"
        Me.btn_CMNGasVOMCostsClear.UseVisualStyleBackColor = True
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(9, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(228, 13)
        Me.Label42.TabIndex = 6
        Me.Label42.Text = "New Thermal Units Variable O&&M costs"
        Me.dgv_CMNCoalVOMcosts.AllowUserToAddRows = False
        Me.dgv_CMNCoalVOMcosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNCoalVOMcosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41})
        Me.dgv_CMNCoalVOMcosts.Location = New System.Drawing.Point(12, 41)
        Me.dgv_CMNCoalVOMcosts.Name = "dgv_CMNCoalVOMcosts"
        Me.dgv_CMNCoalVOMcosts.RowHeadersVisible = False
        Me.dgv_CMNCoalVOMcosts.Size = New System.Drawing.Size(244, 177)
        Me.dgv_CMNCoalVOMcosts.TabIndex = 0
        Me.DataGridViewTextBoxColumn40.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Width = 120
        Me.DataGridViewTextBoxColumn41.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Width = 120
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(272, 23)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(98, 13)
        Me.Label43.TabIndex = 5
        Me.Label43.Text = "Gas power units"
        Me.dgv_CMNGasVOMcosts.AllowUserToAddRows = False
        Me.dgv_CMNGasVOMcosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNGasVOMcosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43})
        Me.dgv_CMNGasVOMcosts.Location = New System.Drawing.Point(275, 41)
        Me.dgv_CMNGasVOMcosts.Name = "dgv_CMNGasVOMcosts"
        Me.dgv_CMNGasVOMcosts.RowHeadersVisible = False
        Me.dgv_CMNGasVOMcosts.Size = New System.Drawing.Size(244, 177)
        Me.dgv_CMNGasVOMcosts.TabIndex = 1
        Me.DataGridViewTextBoxColumn42.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Width = 120
        Me.DataGridViewTextBoxColumn43.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Width = 120
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(9, 23)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(101, 13)
        Me.Label44.TabIndex = 4
        Me.Label44.Text = "Coal power units"
        Me.TabPage8.BackColor = System.Drawing.Color.Transparent
        Me.TabPage8.Controls.Add(Me.dgv_CMCorrYears)
        Me.TabPage8.Controls.Add(Me.Panel13)
        Me.TabPage8.Controls.Add(Me.Panel12)
        Me.TabPage8.Controls.Add(Me.Panel11)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(1127, 616)
        Me.TabPage8.TabIndex = 2
        Me.TabPage8.Text = "Installed Power"
        Me.dgv_CMCorrYears.AllowUserToAddRows = False
        Me.dgv_CMCorrYears.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMCorrYears.Location = New System.Drawing.Point(848, 438)
        Me.dgv_CMCorrYears.Name = "dgv_CMCorrYears"
        Me.dgv_CMCorrYears.Size = New System.Drawing.Size(244, 126)
        Me.dgv_CMCorrYears.TabIndex = 59
        Me.Panel13.BackColor = System.Drawing.Color.LightGray
        Me.Panel13.Controls.Add(Me.btn_CMGasModularCapacityC)
        Me.Panel13.Controls.Add(Me.btn_CMGasModularCapacitySave)
        Me.Panel13.Controls.Add(Me.Label57)
        Me.Panel13.Controls.Add(Me.dgv_CMGasModularCapacity)
        Me.Panel13.Controls.Add(Me.btn_CMCoalModularCapacityClear)
        Me.Panel13.Controls.Add(Me.btn_CMCoalModularCapacitySave)
        Me.Panel13.Controls.Add(Me.Label56)
        Me.Panel13.Controls.Add(Me.Label55)
        Me.Panel13.Controls.Add(Me.dgv_CMCoalModularCapacity)
        Me.Panel13.Location = New System.Drawing.Point(40, 378)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(754, 201)
        Me.Panel13.TabIndex = 3
        Me.btn_CMGasModularCapacityC.Location = New System.Drawing.Point(645, 157)
        Me.btn_CMGasModularCapacityC.Name = "btn_CMGasModularCapacityC"
        Me.btn_CMGasModularCapacityC.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMGasModularCapacityC.TabIndex = 15
        Me.btn_CMGasModularCapacityC.Text = "Clear"
        Me.btn_CMGasModularCapacityC.UseVisualStyleBackColor = True
        Me.btn_CMGasModularCapacitySave.Location = New System.Drawing.Point(645, 128)
        Me.btn_CMGasModularCapacitySave.Name = "btn_CMGasModularCapacitySave"
        Me.btn_CMGasModularCapacitySave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMGasModularCapacitySave.TabIndex = 14
        Me.btn_CMGasModularCapacitySave.Text = "Save"
        Me.btn_CMGasModularCapacitySave.UseVisualStyleBackColor = True
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(375, 27)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(101, 13)
        Me.Label57.TabIndex = 13
        Me.Label57.Text = "Gas Power Units"
        Me.dgv_CMGasModularCapacity.AllowUserToAddRows = False
        Me.dgv_CMGasModularCapacity.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMGasModularCapacity.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60})
        Me.dgv_CMGasModularCapacity.Location = New System.Drawing.Point(378, 43)
        Me.dgv_CMGasModularCapacity.Name = "dgv_CMGasModularCapacity"
        Me.dgv_CMGasModularCapacity.RowHeadersVisible = False
        Me.dgv_CMGasModularCapacity.Size = New System.Drawing.Size(243, 143)
        Me.dgv_CMGasModularCapacity.TabIndex = 12
        Me.DataGridViewTextBoxColumn59.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.Width = 120
        Me.DataGridViewTextBoxColumn60.HeaderText = "MW"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.Width = 120
        Me.btn_CMCoalModularCapacityClear.Location = New System.Drawing.Point(274, 157)
        Me.btn_CMCoalModularCapacityClear.Name = "btn_CMCoalModularCapacityClear"
        Me.btn_CMCoalModularCapacityClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMCoalModularCapacityClear.TabIndex = 11
        Me.btn_CMCoalModularCapacityClear.Text = "Clear"
        Me.btn_CMCoalModularCapacityClear.UseVisualStyleBackColor = True
        Me.btn_CMCoalModularCapacitySave.Location = New System.Drawing.Point(274, 128)
        Me.btn_CMCoalModularCapacitySave.Name = "btn_CMCoalModularCapacitySave"
        Me.btn_CMCoalModularCapacitySave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMCoalModularCapacitySave.TabIndex = 10
        Me.btn_CMCoalModularCapacitySave.Text = "Save"
        Me.btn_CMCoalModularCapacitySave.UseVisualStyleBackColor = True
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(3, 27)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(104, 13)
        Me.Label56.TabIndex = 9
        Me.Label56.Text = "Coal Power Units"
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(3, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(206, 13)
        Me.Label55.TabIndex = 8
        Me.Label55.Text = "New Power Units Modular Capacity"
        Me.dgv_CMCoalModularCapacity.AllowUserToAddRows = False
        Me.dgv_CMCoalModularCapacity.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMCoalModularCapacity.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column9, Me.Column10})
        Me.dgv_CMCoalModularCapacity.Location = New System.Drawing.Point(6, 43)
        Me.dgv_CMCoalModularCapacity.Name = "dgv_CMCoalModularCapacity"
        Me.dgv_CMCoalModularCapacity.RowHeadersVisible = False
        Me.dgv_CMCoalModularCapacity.Size = New System.Drawing.Size(243, 143)
        Me.dgv_CMCoalModularCapacity.TabIndex = 0
        Me.Column9.HeaderText = "Name"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 120
        Me.Column10.HeaderText = "MW"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 120
        Me.Panel12.BackColor = System.Drawing.Color.LightGray
        Me.Panel12.Controls.Add(Me.btn_CMGasInstalledCapacityClear)
        Me.Panel12.Controls.Add(Me.btn_CMSaveInstalledCapacitySave)
        Me.Panel12.Controls.Add(Me.Label54)
        Me.Panel12.Controls.Add(Me.dgv_CMGasInstalledCapacity)
        Me.Panel12.Location = New System.Drawing.Point(536, 32)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(465, 290)
        Me.Panel12.TabIndex = 2
        Me.btn_CMGasInstalledCapacityClear.Location = New System.Drawing.Point(377, 253)
        Me.btn_CMGasInstalledCapacityClear.Name = "btn_CMGasInstalledCapacityClear"
        Me.btn_CMGasInstalledCapacityClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMGasInstalledCapacityClear.TabIndex = 9
        Me.btn_CMGasInstalledCapacityClear.Text = "Clear"
        Me.btn_CMGasInstalledCapacityClear.UseVisualStyleBackColor = True
        Me.btn_CMSaveInstalledCapacitySave.Location = New System.Drawing.Point(377, 224)
        Me.btn_CMSaveInstalledCapacitySave.Name = "btn_CMSaveInstalledCapacitySave"
        Me.btn_CMSaveInstalledCapacitySave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMSaveInstalledCapacitySave.TabIndex = 8
        Me.btn_CMSaveInstalledCapacitySave.Text = "Save"
        Me.btn_CMSaveInstalledCapacitySave.UseVisualStyleBackColor = True
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(3, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(255, 13)
        Me.Label54.TabIndex = 7
        Me.Label54.Text = "Existent Gas Power Units Installed Capacity"
        Me.dgv_CMGasInstalledCapacity.AllowUserToAddRows = False
        Me.dgv_CMGasInstalledCapacity.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMGasInstalledCapacity.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58})
        Me.dgv_CMGasInstalledCapacity.Location = New System.Drawing.Point(6, 30)
        Me.dgv_CMGasInstalledCapacity.Name = "dgv_CMGasInstalledCapacity"
        Me.dgv_CMGasInstalledCapacity.RowHeadersVisible = False
        Me.dgv_CMGasInstalledCapacity.Size = New System.Drawing.Size(343, 251)
        Me.dgv_CMGasInstalledCapacity.TabIndex = 0
        Me.DataGridViewTextBoxColumn56.HeaderText = "Year"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn57.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn58.HeaderText = "MW"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.Width = 140
        Me.Panel11.BackColor = System.Drawing.Color.LightGray
        Me.Panel11.Controls.Add(Me.btn_CMCoalInstalledCapacityClear)
        Me.Panel11.Controls.Add(Me.btn_CMCoalInstalledCapacitySave)
        Me.Panel11.Controls.Add(Me.Label53)
        Me.Panel11.Controls.Add(Me.dgv_CMCoalInstalledCapacity)
        Me.Panel11.Location = New System.Drawing.Point(40, 32)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(465, 290)
        Me.Panel11.TabIndex = 1
        Me.btn_CMCoalInstalledCapacityClear.Location = New System.Drawing.Point(378, 253)
        Me.btn_CMCoalInstalledCapacityClear.Name = "btn_CMCoalInstalledCapacityClear"
        Me.btn_CMCoalInstalledCapacityClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMCoalInstalledCapacityClear.TabIndex = 9
        Me.btn_CMCoalInstalledCapacityClear.Text = "Clear"
        Me.btn_CMCoalInstalledCapacityClear.UseVisualStyleBackColor = True
        Me.btn_CMCoalInstalledCapacitySave.Location = New System.Drawing.Point(378, 224)
        Me.btn_CMCoalInstalledCapacitySave.Name = "btn_CMCoalInstalledCapacitySave"
        Me.btn_CMCoalInstalledCapacitySave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMCoalInstalledCapacitySave.TabIndex = 8
        Me.btn_CMCoalInstalledCapacitySave.Text = "Save"
        Me.btn_CMCoalInstalledCapacitySave.UseVisualStyleBackColor = True
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(3, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(258, 13)
        Me.Label53.TabIndex = 7
        Me.Label53.Text = "Existent Coal Power Units Installed Capacity"
        Me.dgv_CMCoalInstalledCapacity.AllowUserToAddRows = False
        Me.dgv_CMCoalInstalledCapacity.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMCoalInstalledCapacity.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column6, Me.Column7, Me.Column8})
        Me.dgv_CMCoalInstalledCapacity.Location = New System.Drawing.Point(6, 30)
        Me.dgv_CMCoalInstalledCapacity.Name = "dgv_CMCoalInstalledCapacity"
        Me.dgv_CMCoalInstalledCapacity.RowHeadersVisible = False
        Me.dgv_CMCoalInstalledCapacity.Size = New System.Drawing.Size(343, 251)
        Me.dgv_CMCoalInstalledCapacity.TabIndex = 0
        Me.Column6.HeaderText = "Year"
        Me.Column6.Name = "Column6"
        Me.Column7.HeaderText = "Name"
        Me.Column7.Name = "Column7"
        Me.Column8.HeaderText = "MW"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 140
        Me.TabPage10.BackColor = System.Drawing.Color.Transparent
        Me.TabPage10.Controls.Add(Me.GroupBox2)
        Me.TabPage10.Controls.Add(Me.Panel16)
        Me.TabPage10.Controls.Add(Me.Panel15)
        Me.TabPage10.Controls.Add(Me.Panel14)
        Me.TabPage10.Controls.Add(Me.PictureBox2)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(1127, 616)
        Me.TabPage10.TabIndex = 3
        Me.TabPage10.Text = "Fuel/Emissions costs & General settings"
        Me.GroupBox2.Controls.Add(Me.rbtn_CMOriginalConsiderations)
        Me.GroupBox2.Controls.Add(Me.rbtn_CMOtherConsiderations)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(6, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(396, 41)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Fuel and Emissions curves coefficients "
        Me.rbtn_CMOriginalConsiderations.AutoSize = True
        Me.rbtn_CMOriginalConsiderations.Checked = True
        Me.rbtn_CMOriginalConsiderations.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtn_CMOriginalConsiderations.Location = New System.Drawing.Point(11, 19)
        Me.rbtn_CMOriginalConsiderations.Name = "rbtn_CMOriginalConsiderations"
        Me.rbtn_CMOriginalConsiderations.Size = New System.Drawing.Size(163, 17)
        Me.rbtn_CMOriginalConsiderations.TabIndex = 4
        Me.rbtn_CMOriginalConsiderations.TabStop = True
        Me.rbtn_CMOriginalConsiderations.Text = "Original Model considerations"
        Me.rbtn_CMOriginalConsiderations.UseVisualStyleBackColor = True
        Me.rbtn_CMOtherConsiderations.AutoSize = True
        Me.rbtn_CMOtherConsiderations.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtn_CMOtherConsiderations.Location = New System.Drawing.Point(223, 19)
        Me.rbtn_CMOtherConsiderations.Name = "rbtn_CMOtherConsiderations"
        Me.rbtn_CMOtherConsiderations.Size = New System.Drawing.Size(117, 17)
        Me.rbtn_CMOtherConsiderations.TabIndex = 5
        Me.rbtn_CMOtherConsiderations.Text = "Other consideration"
        Me.rbtn_CMOtherConsiderations.UseVisualStyleBackColor = True
        Me.Panel16.BackColor = System.Drawing.Color.LightGray
        Me.Panel16.Controls.Add(Me.btn_CMNGasLifetimeSave)
        Me.Panel16.Controls.Add(Me.btn_CMNGasLifetimeClear)
        Me.Panel16.Controls.Add(Me.btn_CMNCoalLifetimeSave)
        Me.Panel16.Controls.Add(Me.btn_CMNCoalLifetimeClear)
        Me.Panel16.Controls.Add(Me.Label72)
        Me.Panel16.Controls.Add(Me.Label71)
        Me.Panel16.Controls.Add(Me.dgv_CMNGasLifetime)
        Me.Panel16.Controls.Add(Me.dgv_CMNCoalLifetime)
        Me.Panel16.Controls.Add(Me.Label70)
        Me.Panel16.Location = New System.Drawing.Point(560, 321)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(531, 288)
        Me.Panel16.TabIndex = 3
        Me.btn_CMNGasLifetimeSave.Location = New System.Drawing.Point(360, 242)
        Me.btn_CMNGasLifetimeSave.Name = "btn_CMNGasLifetimeSave"
        Me.btn_CMNGasLifetimeSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNGasLifetimeSave.TabIndex = 18
        Me.btn_CMNGasLifetimeSave.Text = "Save"
        Me.btn_CMNGasLifetimeSave.UseVisualStyleBackColor = True
        Me.btn_CMNGasLifetimeClear.Location = New System.Drawing.Point(441, 242)
        Me.btn_CMNGasLifetimeClear.Name = "btn_CMNGasLifetimeClear"
        Me.btn_CMNGasLifetimeClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNGasLifetimeClear.TabIndex = 17
        Me.btn_CMNGasLifetimeClear.Text = "Clear"
        Me.btn_CMNGasLifetimeClear.UseVisualStyleBackColor = True
        Me.btn_CMNCoalLifetimeSave.Location = New System.Drawing.Point(97, 242)
        Me.btn_CMNCoalLifetimeSave.Name = "btn_CMNCoalLifetimeSave"
        Me.btn_CMNCoalLifetimeSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNCoalLifetimeSave.TabIndex = 16
        Me.btn_CMNCoalLifetimeSave.Text = "Save"
        Me.btn_CMNCoalLifetimeSave.UseVisualStyleBackColor = True
        Me.btn_CMNCoalLifetimeClear.Location = New System.Drawing.Point(178, 242)
        Me.btn_CMNCoalLifetimeClear.Name = "btn_CMNCoalLifetimeClear"
        Me.btn_CMNCoalLifetimeClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNCoalLifetimeClear.TabIndex = 15
        Me.btn_CMNCoalLifetimeClear.Text = "Clear"
        Me.btn_CMNCoalLifetimeClear.UseVisualStyleBackColor = True
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(272, 31)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(62, 13)
        Me.Label72.TabIndex = 14
        Me.Label72.Text = "Gas Units"
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(5, 31)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(65, 13)
        Me.Label71.TabIndex = 13
        Me.Label71.Text = "Coal Units"
        Me.dgv_CMNGasLifetime.AllowUserToAddRows = False
        Me.dgv_CMNGasLifetime.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNGasLifetime.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64})
        Me.dgv_CMNGasLifetime.Location = New System.Drawing.Point(272, 47)
        Me.dgv_CMNGasLifetime.Name = "dgv_CMNGasLifetime"
        Me.dgv_CMNGasLifetime.RowHeadersVisible = False
        Me.dgv_CMNGasLifetime.Size = New System.Drawing.Size(244, 189)
        Me.dgv_CMNGasLifetime.TabIndex = 12
        Me.DataGridViewTextBoxColumn63.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.Width = 120
        Me.DataGridViewTextBoxColumn64.HeaderText = "Years"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.Width = 120
        Me.dgv_CMNCoalLifetime.AllowUserToAddRows = False
        Me.dgv_CMNCoalLifetime.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNCoalLifetime.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62})
        Me.dgv_CMNCoalLifetime.Location = New System.Drawing.Point(8, 47)
        Me.dgv_CMNCoalLifetime.Name = "dgv_CMNCoalLifetime"
        Me.dgv_CMNCoalLifetime.RowHeadersVisible = False
        Me.dgv_CMNCoalLifetime.Size = New System.Drawing.Size(245, 189)
        Me.dgv_CMNCoalLifetime.TabIndex = 11
        Me.DataGridViewTextBoxColumn61.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.Width = 120
        Me.DataGridViewTextBoxColumn62.HeaderText = "Years"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.Width = 120
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(3, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(201, 13)
        Me.Label70.TabIndex = 10
        Me.Label70.Text = "New Thermal Power Units Lifetime"
        Me.Panel15.BackColor = System.Drawing.Color.LightGray
        Me.Panel15.Controls.Add(Me.btn_CMNGasFuelCostsClear)
        Me.Panel15.Controls.Add(Me.btn_CMNGasFuelCostsSave)
        Me.Panel15.Controls.Add(Me.btn_CMEGasFuelCostsClear)
        Me.Panel15.Controls.Add(Me.btn_CMEGasFuelCostsSave)
        Me.Panel15.Controls.Add(Me.Label69)
        Me.Panel15.Controls.Add(Me.Label68)
        Me.Panel15.Controls.Add(Me.Label67)
        Me.Panel15.Controls.Add(Me.dgv_CMNGasFuelCost)
        Me.Panel15.Controls.Add(Me.dgv_CMEGasFuelCost)
        Me.Panel15.Location = New System.Drawing.Point(6, 321)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(531, 288)
        Me.Panel15.TabIndex = 2
        Me.btn_CMNGasFuelCostsClear.Location = New System.Drawing.Point(447, 242)
        Me.btn_CMNGasFuelCostsClear.Name = "btn_CMNGasFuelCostsClear"
        Me.btn_CMNGasFuelCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNGasFuelCostsClear.TabIndex = 15
        Me.btn_CMNGasFuelCostsClear.Text = "Clear"
        Me.btn_CMNGasFuelCostsClear.UseVisualStyleBackColor = True
        Me.btn_CMNGasFuelCostsSave.Location = New System.Drawing.Point(366, 242)
        Me.btn_CMNGasFuelCostsSave.Name = "btn_CMNGasFuelCostsSave"
        Me.btn_CMNGasFuelCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNGasFuelCostsSave.TabIndex = 14
        Me.btn_CMNGasFuelCostsSave.Text = "Save"
        Me.btn_CMNGasFuelCostsSave.UseVisualStyleBackColor = True
        Me.btn_CMEGasFuelCostsClear.Location = New System.Drawing.Point(176, 242)
        Me.btn_CMEGasFuelCostsClear.Name = "btn_CMEGasFuelCostsClear"
        Me.btn_CMEGasFuelCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMEGasFuelCostsClear.TabIndex = 13
        Me.btn_CMEGasFuelCostsClear.Text = "Clear"
        Me.btn_CMEGasFuelCostsClear.UseVisualStyleBackColor = True
        Me.btn_CMEGasFuelCostsSave.Location = New System.Drawing.Point(95, 242)
        Me.btn_CMEGasFuelCostsSave.Name = "btn_CMEGasFuelCostsSave"
        Me.btn_CMEGasFuelCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMEGasFuelCostsSave.TabIndex = 12
        Me.btn_CMEGasFuelCostsSave.Text = "Save"
        Me.btn_CMEGasFuelCostsSave.UseVisualStyleBackColor = True
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(274, 31)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(65, 13)
        Me.Label69.TabIndex = 11
        Me.Label69.Text = "New Units"
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(3, 31)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(85, 13)
        Me.Label68.TabIndex = 10
        Me.Label68.Text = "Existent Units"
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(3, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(89, 13)
        Me.Label67.TabIndex = 9
        Me.Label67.Text = "Gas fuel Costs"
        Me.dgv_CMNGasFuelCost.AllowUserToAddRows = False
        Me.dgv_CMNGasFuelCost.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNGasFuelCost.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column13, Me.Column14})
        Me.dgv_CMNGasFuelCost.Location = New System.Drawing.Point(277, 47)
        Me.dgv_CMNGasFuelCost.Name = "dgv_CMNGasFuelCost"
        Me.dgv_CMNGasFuelCost.RowHeadersVisible = False
        Me.dgv_CMNGasFuelCost.Size = New System.Drawing.Size(245, 189)
        Me.dgv_CMNGasFuelCost.TabIndex = 1
        Me.Column13.HeaderText = "Name"
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 120
        Me.Column14.HeaderText = "(€/m3)"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 120
        Me.dgv_CMEGasFuelCost.AllowUserToAddRows = False
        Me.dgv_CMEGasFuelCost.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMEGasFuelCost.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column11, Me.Column12})
        Me.dgv_CMEGasFuelCost.Location = New System.Drawing.Point(6, 47)
        Me.dgv_CMEGasFuelCost.Name = "dgv_CMEGasFuelCost"
        Me.dgv_CMEGasFuelCost.RowHeadersVisible = False
        Me.dgv_CMEGasFuelCost.Size = New System.Drawing.Size(245, 189)
        Me.dgv_CMEGasFuelCost.TabIndex = 0
        Me.Column11.HeaderText = "Name"
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 120
        Me.Column12.HeaderText = "(€/m3)"
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 120
        Me.Panel14.BackColor = System.Drawing.Color.LightGray
        Me.Panel14.Controls.Add(Me.Label73)
        Me.Panel14.Controls.Add(Me.Label74)
        Me.Panel14.Controls.Add(Me.Label75)
        Me.Panel14.Controls.Add(Me.Label76)
        Me.Panel14.Controls.Add(Me.Label77)
        Me.Panel14.Controls.Add(Me.Label78)
        Me.Panel14.Controls.Add(Me.Label79)
        Me.Panel14.Controls.Add(Me.Label80)
        Me.Panel14.Controls.Add(Me.txt_CMGasEmissionsCoeficientB)
        Me.Panel14.Controls.Add(Me.txt_CMGasEmissionsCoeficientC)
    End Sub

End Class
