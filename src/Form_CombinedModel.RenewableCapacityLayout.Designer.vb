Partial Class Form_CombinedModel
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeRenewableCapacityLayout()
        '
        'dgv_CMNLargeHydroFOMCosts
        '
        Me.dgv_CMNLargeHydroFOMCosts.Location = New System.Drawing.Point(9, 42)
        Me.dgv_CMNLargeHydroFOMCosts.Name = "dgv_CMNLargeHydroFOMCosts"
        Me.dgv_CMNLargeHydroFOMCosts.RowHeadersVisible = False
        Me.dgv_CMNLargeHydroFOMCosts.Size = New System.Drawing.Size(244, 77)
        Me.dgv_CMNLargeHydroFOMCosts.TabIndex = 6
        '
        'DataGridViewTextBoxColumn28
        '
        DataGridViewTextBoxColumn28.HeaderText = "Name"
        DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        DataGridViewTextBoxColumn28.Width = 120
        '
        'DataGridViewTextBoxColumn29
        '
        DataGridViewTextBoxColumn29.HeaderText = "Cost"
        DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        DataGridViewTextBoxColumn29.Width = 120
        '
        'dgv_CMNWindFOMCosts
        '
        Me.dgv_CMNWindFOMCosts.AllowUserToAddRows = False
        Me.dgv_CMNWindFOMCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNWindFOMCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn30, DataGridViewTextBoxColumn31})
        Me.dgv_CMNWindFOMCosts.Location = New System.Drawing.Point(272, 174)
        Me.dgv_CMNWindFOMCosts.Name = "dgv_CMNWindFOMCosts"
        Me.dgv_CMNWindFOMCosts.RowHeadersVisible = False
        Me.dgv_CMNWindFOMCosts.Size = New System.Drawing.Size(244, 95)
        Me.dgv_CMNWindFOMCosts.TabIndex = 12
        '
        'DataGridViewTextBoxColumn30
        '
        DataGridViewTextBoxColumn30.HeaderText = "Name"
        DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        DataGridViewTextBoxColumn30.Width = 120
        '
        'DataGridViewTextBoxColumn31
        '
        DataGridViewTextBoxColumn31.HeaderText = "Cost"
        DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        DataGridViewTextBoxColumn31.Width = 120
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label35.Location = New System.Drawing.Point(6, 26)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(139, 13)
        Label35.TabIndex = 8
        Label35.Text = "Large hydropower units"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label36.Location = New System.Drawing.Point(269, 26)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(143, 13)
        Label36.TabIndex = 9
        Label36.Text = "Run-of-river power units"
        '
        'Panel7
        '
        Panel7.BackColor = System.Drawing.Color.LightGray
        Panel7.Controls.Add(Label37)
        Panel7.Controls.Add(Me.btn_CMNWindVOMCostsSave)
        Panel7.Controls.Add(Me.btn_CMNWindVOMCostsClear)
        Panel7.Controls.Add(Me.btn_CMNPumpingVOMCostsSave)
        Panel7.Controls.Add(Me.btn_CMNPumpingVOMCostsClear)
        Panel7.Controls.Add(Me.btn_CMNRunofriverVOMCostsSave)
        Panel7.Controls.Add(Me.btn_CMNRunofriverVOMCostsClear)
        Panel7.Controls.Add(Me.btn_CMNHydroVOMCostsSave)
        Panel7.Controls.Add(Me.btn_CMNHydroVOMCostsClear)
        Panel7.Controls.Add(Me.dgv_CMNRunofriverVOMCosts)
        Panel7.Controls.Add(Label38)
        Panel7.Controls.Add(Label39)
        Panel7.Controls.Add(Me.dgv_CMNPumpingVOMCosts)
        Panel7.Controls.Add(Me.dgv_CMNLargeHydroVOMCosts)
        Panel7.Controls.Add(Me.dgv_CMNWindVOMCosts)
        Panel7.Controls.Add(Label40)
        Panel7.Controls.Add(Label41)
        Panel7.Location = New System.Drawing.Point(586, 6)
        Panel7.Name = "Panel7"
        Panel7.Size = New System.Drawing.Size(525, 298)
        Panel7.TabIndex = 16
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label37.Location = New System.Drawing.Point(6, 0)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(246, 13)
        Label37.TabIndex = 22
        Label37.Text = "New Renewable Units Variable O&&M costs"
        '
        'btn_CMNWindVOMCostsSave
        '
        Me.btn_CMNWindVOMCostsSave.Location = New System.Drawing.Point(360, 272)
        Me.btn_CMNWindVOMCostsSave.Name = "btn_CMNWindVOMCostsSave"
        Me.btn_CMNWindVOMCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNWindVOMCostsSave.TabIndex = 21
        Me.btn_CMNWindVOMCostsSave.Text = "Save"
        Me.btn_CMNWindVOMCostsSave.UseVisualStyleBackColor = True
        '
        'btn_CMNWindVOMCostsClear
        '
        Me.btn_CMNWindVOMCostsClear.Location = New System.Drawing.Point(441, 272)
        Me.btn_CMNWindVOMCostsClear.Name = "btn_CMNWindVOMCostsClear"
        Me.btn_CMNWindVOMCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNWindVOMCostsClear.TabIndex = 20
        Me.btn_CMNWindVOMCostsClear.Text = "Clear"
        Me.btn_CMNWindVOMCostsClear.UseVisualStyleBackColor = True
        '
        'btn_CMNPumpingVOMCostsSave
        '
        Me.btn_CMNPumpingVOMCostsSave.Location = New System.Drawing.Point(97, 257)
        Me.btn_CMNPumpingVOMCostsSave.Name = "btn_CMNPumpingVOMCostsSave"
        Me.btn_CMNPumpingVOMCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNPumpingVOMCostsSave.TabIndex = 19
        Me.btn_CMNPumpingVOMCostsSave.Text = "Save"
        Me.btn_CMNPumpingVOMCostsSave.UseVisualStyleBackColor = True
        '
        'btn_CMNPumpingVOMCostsClear
        '
        Me.btn_CMNPumpingVOMCostsClear.Location = New System.Drawing.Point(178, 257)
        Me.btn_CMNPumpingVOMCostsClear.Name = "btn_CMNPumpingVOMCostsClear"
        Me.btn_CMNPumpingVOMCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNPumpingVOMCostsClear.TabIndex = 18
        Me.btn_CMNPumpingVOMCostsClear.Text = "Clear"
        Me.btn_CMNPumpingVOMCostsClear.UseVisualStyleBackColor = True
        '
        'btn_CMNRunofriverVOMCostsSave
        '
        Me.btn_CMNRunofriverVOMCostsSave.Location = New System.Drawing.Point(360, 125)
        Me.btn_CMNRunofriverVOMCostsSave.Name = "btn_CMNRunofriverVOMCostsSave"
        Me.btn_CMNRunofriverVOMCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNRunofriverVOMCostsSave.TabIndex = 17
        Me.btn_CMNRunofriverVOMCostsSave.Text = "Save"
        Me.btn_CMNRunofriverVOMCostsSave.UseVisualStyleBackColor = True
        '
        'btn_CMNRunofriverVOMCostsClear
        '
        Me.btn_CMNRunofriverVOMCostsClear.Location = New System.Drawing.Point(441, 125)
        Me.btn_CMNRunofriverVOMCostsClear.Name = "btn_CMNRunofriverVOMCostsClear"
        Me.btn_CMNRunofriverVOMCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNRunofriverVOMCostsClear.TabIndex = 16
        Me.btn_CMNRunofriverVOMCostsClear.Text = "Clear"
        Me.btn_CMNRunofriverVOMCostsClear.UseVisualStyleBackColor = True
        '
        'btn_CMNHydroVOMCostsSave
        '
        Me.btn_CMNHydroVOMCostsSave.Location = New System.Drawing.Point(97, 125)
        Me.btn_CMNHydroVOMCostsSave.Name = "btn_CMNHydroVOMCostsSave"
        Me.btn_CMNHydroVOMCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNHydroVOMCostsSave.TabIndex = 15
        Me.btn_CMNHydroVOMCostsSave.Text = "Save"
        Me.btn_CMNHydroVOMCostsSave.UseVisualStyleBackColor = True
        '
        'btn_CMNHydroVOMCostsClear
        '
        Me.btn_CMNHydroVOMCostsClear.Location = New System.Drawing.Point(178, 125)
        Me.btn_CMNHydroVOMCostsClear.Name = "btn_CMNHydroVOMCostsClear"
        Me.btn_CMNHydroVOMCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNHydroVOMCostsClear.TabIndex = 14
        Me.btn_CMNHydroVOMCostsClear.Text = "Clear"
        Me.btn_CMNHydroVOMCostsClear.UseVisualStyleBackColor = True
        '
        'dgv_CMNRunofriverVOMCosts
        '
        Me.dgv_CMNRunofriverVOMCosts.AllowUserToAddRows = False
        Me.dgv_CMNRunofriverVOMCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNRunofriverVOMCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn32, DataGridViewTextBoxColumn33})
        Me.dgv_CMNRunofriverVOMCosts.Location = New System.Drawing.Point(272, 42)
        Me.dgv_CMNRunofriverVOMCosts.Name = "dgv_CMNRunofriverVOMCosts"
        Me.dgv_CMNRunofriverVOMCosts.RowHeadersVisible = False
        Me.dgv_CMNRunofriverVOMCosts.Size = New System.Drawing.Size(244, 77)
        Me.dgv_CMNRunofriverVOMCosts.TabIndex = 7
        '
        'DataGridViewTextBoxColumn32
        '
        DataGridViewTextBoxColumn32.HeaderText = "Name"
        DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        DataGridViewTextBoxColumn32.Width = 120
        '
        'DataGridViewTextBoxColumn33
        '
        DataGridViewTextBoxColumn33.HeaderText = "Cost"
        DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        DataGridViewTextBoxColumn33.Width = 120
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label38.Location = New System.Drawing.Point(6, 158)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(124, 13)
        Label38.TabIndex = 11
        Label38.Text = "Pumping power units"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label39.Location = New System.Drawing.Point(269, 158)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(105, 13)
        Label39.TabIndex = 13
        Label39.Text = "Wind power units"
        '
        'dgv_CMNPumpingVOMCosts
        '
        Me.dgv_CMNPumpingVOMCosts.AllowUserToAddRows = False
        Me.dgv_CMNPumpingVOMCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNPumpingVOMCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn34, DataGridViewTextBoxColumn35})
        Me.dgv_CMNPumpingVOMCosts.Location = New System.Drawing.Point(9, 174)
        Me.dgv_CMNPumpingVOMCosts.Name = "dgv_CMNPumpingVOMCosts"
        Me.dgv_CMNPumpingVOMCosts.RowHeadersVisible = False
        Me.dgv_CMNPumpingVOMCosts.Size = New System.Drawing.Size(244, 77)
        Me.dgv_CMNPumpingVOMCosts.TabIndex = 10
        '
        'DataGridViewTextBoxColumn34
        '
        DataGridViewTextBoxColumn34.HeaderText = "Name"
        DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        DataGridViewTextBoxColumn34.Width = 120
        '
        'DataGridViewTextBoxColumn35
        '
        DataGridViewTextBoxColumn35.HeaderText = "Cost"
        DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        DataGridViewTextBoxColumn35.Width = 120
        '
        'dgv_CMNLargeHydroVOMCosts
        '
        Me.dgv_CMNLargeHydroVOMCosts.AllowUserToAddRows = False
        Me.dgv_CMNLargeHydroVOMCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNLargeHydroVOMCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn36, DataGridViewTextBoxColumn37})
        Me.dgv_CMNLargeHydroVOMCosts.Location = New System.Drawing.Point(9, 42)
        Me.dgv_CMNLargeHydroVOMCosts.Name = "dgv_CMNLargeHydroVOMCosts"
        Me.dgv_CMNLargeHydroVOMCosts.RowHeadersVisible = False
        Me.dgv_CMNLargeHydroVOMCosts.Size = New System.Drawing.Size(244, 77)
        Me.dgv_CMNLargeHydroVOMCosts.TabIndex = 6
        '
        'DataGridViewTextBoxColumn36
        '
        DataGridViewTextBoxColumn36.HeaderText = "Name"
        DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        DataGridViewTextBoxColumn36.Width = 120
        '
        'DataGridViewTextBoxColumn37
        '
        DataGridViewTextBoxColumn37.HeaderText = "Cost"
        DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        DataGridViewTextBoxColumn37.Width = 120
        '
        'dgv_CMNWindVOMCosts
        '
        Me.dgv_CMNWindVOMCosts.AllowUserToAddRows = False
        Me.dgv_CMNWindVOMCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNWindVOMCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn38, DataGridViewTextBoxColumn39})
        Me.dgv_CMNWindVOMCosts.Location = New System.Drawing.Point(272, 174)
        Me.dgv_CMNWindVOMCosts.Name = "dgv_CMNWindVOMCosts"
        Me.dgv_CMNWindVOMCosts.RowHeadersVisible = False
        Me.dgv_CMNWindVOMCosts.Size = New System.Drawing.Size(244, 95)
        Me.dgv_CMNWindVOMCosts.TabIndex = 12
        '
        'DataGridViewTextBoxColumn38
        '
        DataGridViewTextBoxColumn38.HeaderText = "Name"
        DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        DataGridViewTextBoxColumn38.Width = 120
        '
        'DataGridViewTextBoxColumn39
        '
        DataGridViewTextBoxColumn39.HeaderText = "Cost"
        DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        DataGridViewTextBoxColumn39.Width = 120
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label40.Location = New System.Drawing.Point(6, 26)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(139, 13)
        Label40.TabIndex = 8
        Label40.Text = "Large hydropower units"
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label41.Location = New System.Drawing.Point(269, 26)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(143, 13)
        Label41.TabIndex = 9
        Label41.Text = "Run-of-river power units"
        '
        'TabPage7
        '
        TabPage7.BackColor = System.Drawing.Color.Transparent
        TabPage7.Controls.Add(Panel22)
        TabPage7.Controls.Add(Panel20)
        TabPage7.Controls.Add(Panel18)
        TabPage7.Controls.Add(Panel17)
        TabPage7.Location = New System.Drawing.Point(4, 22)
        TabPage7.Name = "TabPage7"
        TabPage7.Padding = New System.Windows.Forms.Padding(3)
        TabPage7.Size = New System.Drawing.Size(1127, 616)
        TabPage7.TabIndex = 1
        TabPage7.Text = "Installed Power"
        '
        'Panel22
        '
        Panel22.BackColor = System.Drawing.Color.LightGray
        Panel22.Controls.Add(CM_GroupBox)
        Panel22.Controls.Add(LinkLabel1)
        Panel22.Controls.Add(Me.btn_CMPotentialSave)
        Panel22.Controls.Add(Label98)
        Panel22.Controls.Add(Label95)
        Panel22.Controls.Add(Label94)
        Panel22.Controls.Add(Me.txt_CMHydroPotential)
        Panel22.Controls.Add(Me.txt_CMWindOffshorePotential)
        Panel22.Controls.Add(Me.txt_CMWindOnshorePotential)
        Panel22.Controls.Add(Label93)
        Panel22.Location = New System.Drawing.Point(440, 356)
        Panel22.Name = "Panel22"
        Panel22.Size = New System.Drawing.Size(395, 222)
        Panel22.TabIndex = 20
        '
        'CM_GroupBox
        '
        CM_GroupBox.Controls.Add(Me.rb_CMWindVariationCancel)
        CM_GroupBox.Controls.Add(Me.rb_CMOnshoreOffshore)
        CM_GroupBox.Controls.Add(Me.rb_CMOffshore)
        CM_GroupBox.Controls.Add(Me.rb_CMOnshore)
        CM_GroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CM_GroupBox.Location = New System.Drawing.Point(9, 112)
        CM_GroupBox.Name = "CM_GroupBox"
        CM_GroupBox.Size = New System.Drawing.Size(200, 83)
        CM_GroupBox.TabIndex = 58
        CM_GroupBox.TabStop = False
        CM_GroupBox.Text = "Wind Variation"
        '
        'rb_CMWindVariationCancel
        '
        Me.rb_CMWindVariationCancel.AutoSize = True
        Me.rb_CMWindVariationCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_CMWindVariationCancel.Location = New System.Drawing.Point(119, 26)
        Me.rb_CMWindVariationCancel.Name = "rb_CMWindVariationCancel"
        Me.rb_CMWindVariationCancel.Size = New System.Drawing.Size(58, 17)
        Me.rb_CMWindVariationCancel.TabIndex = 3
        Me.rb_CMWindVariationCancel.TabStop = True
        Me.rb_CMWindVariationCancel.Text = "Cancel"
        Me.rb_CMWindVariationCancel.UseVisualStyleBackColor = True
        '
        'rb_CMOnshoreOffshore
        '
        Me.rb_CMOnshoreOffshore.AutoSize = True
        Me.rb_CMOnshoreOffshore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_CMOnshoreOffshore.Location = New System.Drawing.Point(13, 60)
        Me.rb_CMOnshoreOffshore.Name = "rb_CMOnshoreOffshore"
        Me.rb_CMOnshoreOffshore.Size = New System.Drawing.Size(129, 17)
        Me.rb_CMOnshoreOffshore.TabIndex = 2
        Me.rb_CMOnshoreOffshore.TabStop = True
        Me.rb_CMOnshoreOffshore.Text = "Onshore and Offshore"
        Me.rb_CMOnshoreOffshore.UseVisualStyleBackColor = True
        '
        'rb_CMOffshore
        '
        Me.rb_CMOffshore.AutoSize = True
        Me.rb_CMOffshore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_CMOffshore.Location = New System.Drawing.Point(13, 39)
        Me.rb_CMOffshore.Name = "rb_CMOffshore"
        Me.rb_CMOffshore.Size = New System.Drawing.Size(65, 17)
        Me.rb_CMOffshore.TabIndex = 1
        Me.rb_CMOffshore.TabStop = True
        Me.rb_CMOffshore.Text = "Offshore"
        Me.rb_CMOffshore.UseVisualStyleBackColor = True
        '
        'rb_CMOnshore
        '
        Me.rb_CMOnshore.AutoSize = True
        Me.rb_CMOnshore.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rb_CMOnshore.Location = New System.Drawing.Point(13, 19)
        Me.rb_CMOnshore.Name = "rb_CMOnshore"
        Me.rb_CMOnshore.Size = New System.Drawing.Size(65, 17)
        Me.rb_CMOnshore.TabIndex = 0
        Me.rb_CMOnshore.TabStop = True
        Me.rb_CMOnshore.Text = "Onshore"
        Me.rb_CMOnshore.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        LinkLabel1.AutoSize = True
        LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LinkLabel1.Location = New System.Drawing.Point(375, 48)
        LinkLabel1.Name = "LinkLabel1"
        LinkLabel1.Size = New System.Drawing.Size(9, 13)
        LinkLabel1.TabIndex = 18
        LinkLabel1.TabStop = True
        LinkLabel1.Text = "i"
        '
        'btn_CMPotentialSave
        '
        Me.btn_CMPotentialSave.Location = New System.Drawing.Point(309, 187)
        Me.btn_CMPotentialSave.Name = "btn_CMPotentialSave"
        Me.btn_CMPotentialSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMPotentialSave.TabIndex = 17
        Me.btn_CMPotentialSave.Text = "Save"
        Me.btn_CMPotentialSave.UseVisualStyleBackColor = True
        '
        'Label98
        '
        Label98.AutoSize = True
        Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label98.Location = New System.Drawing.Point(263, 53)
        Label98.Name = "Label98"
        Label98.Size = New System.Drawing.Size(107, 13)
        Label98.TabIndex = 15
        Label98.Text = "Hydropower Units"
        '
        'Label95
        '
        Label95.AutoSize = True
        Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label95.Location = New System.Drawing.Point(140, 53)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(88, 13)
        Label95.TabIndex = 14
        Label95.Text = "Wind Offshore"
        '
        'Label94
        '
        Label94.AutoSize = True
        Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label94.Location = New System.Drawing.Point(20, 53)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(87, 13)
        Label94.TabIndex = 13
        Label94.Text = "Wind Onshore"
        '
        'txt_CMHydroPotential
        '
        Me.txt_CMHydroPotential.Location = New System.Drawing.Point(266, 69)
        Me.txt_CMHydroPotential.Name = "txt_CMHydroPotential"
        Me.txt_CMHydroPotential.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMHydroPotential.TabIndex = 12
        '
        'txt_CMWindOffshorePotential
        '
        Me.txt_CMWindOffshorePotential.Location = New System.Drawing.Point(143, 69)
        Me.txt_CMWindOffshorePotential.Name = "txt_CMWindOffshorePotential"
        Me.txt_CMWindOffshorePotential.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMWindOffshorePotential.TabIndex = 11
        '
        'txt_CMWindOnshorePotential
        '
        Me.txt_CMWindOnshorePotential.Location = New System.Drawing.Point(23, 69)
        Me.txt_CMWindOnshorePotential.Name = "txt_CMWindOnshorePotential"
        Me.txt_CMWindOnshorePotential.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMWindOnshorePotential.TabIndex = 10
        '
        'Label93
        '
        Label93.AutoSize = True
        Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label93.Location = New System.Drawing.Point(6, 13)
        Label93.Name = "Label93"
        Label93.Size = New System.Drawing.Size(192, 13)
        Label93.TabIndex = 9
        Label93.Text = "Renewable power units potential"
        '
        'Panel20
        '
        Panel20.BackColor = System.Drawing.Color.LightGray
        Panel20.Controls.Add(Label92)
        Panel20.Controls.Add(Button2)
        Panel20.Controls.Add(Button3)
        Panel20.Controls.Add(Me.dgv_CMSRPInstalledPower)
        Panel20.Location = New System.Drawing.Point(20, 356)
        Panel20.Name = "Panel20"
        Panel20.Size = New System.Drawing.Size(384, 252)
        Panel20.TabIndex = 18
        '
        'Label92
        '
        Label92.AutoSize = True
        Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label92.Location = New System.Drawing.Point(21, 0)
        Label92.Name = "Label92"
        Label92.Size = New System.Drawing.Size(247, 13)
        Label92.TabIndex = 22
        Label92.Text = "Special Regime Producers Installed Power"
        '
        'Button2
        '
        Button2.Location = New System.Drawing.Point(288, 187)
        Button2.Name = "Button2"
        Button2.Size = New System.Drawing.Size(75, 23)
        Button2.TabIndex = 21
        Button2.Text = "Save"
        Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Button3.Location = New System.Drawing.Point(288, 216)
        Button3.Name = "Button3"
        Button3.Size = New System.Drawing.Size(75, 23)
        Button3.TabIndex = 20
        Button3.Text = "Clear"
        Button3.UseVisualStyleBackColor = True
        '
        'dgv_CMSRPInstalledPower
        '
        Me.dgv_CMSRPInstalledPower.AllowUserToAddRows = False
        Me.dgv_CMSRPInstalledPower.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMSRPInstalledPower.Location = New System.Drawing.Point(20, 25)
        Me.dgv_CMSRPInstalledPower.Name = "dgv_CMSRPInstalledPower"
        Me.dgv_CMSRPInstalledPower.RowHeadersVisible = False
        Me.dgv_CMSRPInstalledPower.Size = New System.Drawing.Size(245, 214)
        Me.dgv_CMSRPInstalledPower.TabIndex = 0
        '
        'Panel18
        '
        Panel18.BackColor = System.Drawing.Color.LightGray
        Panel18.Controls.Add(Label86)
        Panel18.Controls.Add(Me.btn_CMEWindInstalledCapacitySave)
        Panel18.Controls.Add(Me.btn_CMEWindInstalledCapacityClear)
        Panel18.Controls.Add(Me.btn_CMEPumpingInstalledCapacitySave)
        Panel18.Controls.Add(Me.btn_CMEPumpingInstalledCapacityClear)
        Panel18.Controls.Add(Me.btn_CMERunofriverInstalledCapacitySave)
        Panel18.Controls.Add(Me.btn_CMERunofriverInstalledCapacityClear)
        Panel18.Controls.Add(Me.btn_CMEHydroInstalledCapacitySave)
        Panel18.Controls.Add(Me.btn_CMEHydroInstalledCapacityClear)
        Panel18.Controls.Add(Me.dgv_CMRunofRiverInstalledCapacity)
        Panel18.Controls.Add(Label87)
        Panel18.Controls.Add(Label88)
        Panel18.Controls.Add(Me.dgv_CMPumpingInstalledCapacity)
        Panel18.Controls.Add(Me.dgv_CMHydroInstalledCapacity)
        Panel18.Controls.Add(Me.dgv_CMWindInstalledCapacity)
        Panel18.Controls.Add(Label89)
        Panel18.Controls.Add(Label90)
        Panel18.Location = New System.Drawing.Point(20, 14)
        Panel18.Name = "Panel18"
        Panel18.Size = New System.Drawing.Size(525, 330)
        Panel18.TabIndex = 16
        '
        'Label86
        '
        Label86.AutoSize = True
        Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label86.Location = New System.Drawing.Point(6, 0)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(243, 13)
        Label86.TabIndex = 22
        Label86.Text = "Existent Renewable Units Installed Power"
        '
        'btn_CMEWindInstalledCapacitySave
        '
        Me.btn_CMEWindInstalledCapacitySave.Location = New System.Drawing.Point(360, 300)
        Me.btn_CMEWindInstalledCapacitySave.Name = "btn_CMEWindInstalledCapacitySave"
        Me.btn_CMEWindInstalledCapacitySave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMEWindInstalledCapacitySave.TabIndex = 21
        Me.btn_CMEWindInstalledCapacitySave.Text = "Save"
        Me.btn_CMEWindInstalledCapacitySave.UseVisualStyleBackColor = True
        '
        'btn_CMEWindInstalledCapacityClear
        '
        Me.btn_CMEWindInstalledCapacityClear.Location = New System.Drawing.Point(441, 300)
        Me.btn_CMEWindInstalledCapacityClear.Name = "btn_CMEWindInstalledCapacityClear"
        Me.btn_CMEWindInstalledCapacityClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMEWindInstalledCapacityClear.TabIndex = 20
        Me.btn_CMEWindInstalledCapacityClear.Text = "Clear"
        Me.btn_CMEWindInstalledCapacityClear.UseVisualStyleBackColor = True
        '
        'btn_CMEPumpingInstalledCapacitySave
        '
        Me.btn_CMEPumpingInstalledCapacitySave.Location = New System.Drawing.Point(97, 300)
        Me.btn_CMEPumpingInstalledCapacitySave.Name = "btn_CMEPumpingInstalledCapacitySave"
        Me.btn_CMEPumpingInstalledCapacitySave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMEPumpingInstalledCapacitySave.TabIndex = 19
        Me.btn_CMEPumpingInstalledCapacitySave.Text = "Save"
        Me.btn_CMEPumpingInstalledCapacitySave.UseVisualStyleBackColor = True
        '
        'btn_CMEPumpingInstalledCapacityClear
        '
        Me.btn_CMEPumpingInstalledCapacityClear.Location = New System.Drawing.Point(178, 300)
        Me.btn_CMEPumpingInstalledCapacityClear.Name = "btn_CMEPumpingInstalledCapacityClear"
        Me.btn_CMEPumpingInstalledCapacityClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMEPumpingInstalledCapacityClear.TabIndex = 18
        Me.btn_CMEPumpingInstalledCapacityClear.Text = "Clear"
        Me.btn_CMEPumpingInstalledCapacityClear.UseVisualStyleBackColor = True
        '
        'btn_CMERunofriverInstalledCapacitySave
        '
        Me.btn_CMERunofriverInstalledCapacitySave.Location = New System.Drawing.Point(360, 145)
        Me.btn_CMERunofriverInstalledCapacitySave.Name = "btn_CMERunofriverInstalledCapacitySave"
        Me.btn_CMERunofriverInstalledCapacitySave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMERunofriverInstalledCapacitySave.TabIndex = 17
        Me.btn_CMERunofriverInstalledCapacitySave.Text = "Save"
        Me.btn_CMERunofriverInstalledCapacitySave.UseVisualStyleBackColor = True
        '
        'btn_CMERunofriverInstalledCapacityClear
        '
        Me.btn_CMERunofriverInstalledCapacityClear.Location = New System.Drawing.Point(441, 145)
        Me.btn_CMERunofriverInstalledCapacityClear.Name = "btn_CMERunofriverInstalledCapacityClear"
        Me.btn_CMERunofriverInstalledCapacityClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMERunofriverInstalledCapacityClear.TabIndex = 16
        Me.btn_CMERunofriverInstalledCapacityClear.Text = "Clear"
        Me.btn_CMERunofriverInstalledCapacityClear.UseVisualStyleBackColor = True
        '
        'btn_CMEHydroInstalledCapacitySave
        '
        Me.btn_CMEHydroInstalledCapacitySave.Location = New System.Drawing.Point(97, 145)
        Me.btn_CMEHydroInstalledCapacitySave.Name = "btn_CMEHydroInstalledCapacitySave"
        Me.btn_CMEHydroInstalledCapacitySave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMEHydroInstalledCapacitySave.TabIndex = 15
        Me.btn_CMEHydroInstalledCapacitySave.Text = "Save"
        Me.btn_CMEHydroInstalledCapacitySave.UseVisualStyleBackColor = True
        '
        'btn_CMEHydroInstalledCapacityClear
        '
        Me.btn_CMEHydroInstalledCapacityClear.Location = New System.Drawing.Point(178, 145)
        Me.btn_CMEHydroInstalledCapacityClear.Name = "btn_CMEHydroInstalledCapacityClear"
        Me.btn_CMEHydroInstalledCapacityClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMEHydroInstalledCapacityClear.TabIndex = 14
        Me.btn_CMEHydroInstalledCapacityClear.Text = "Clear"
        Me.btn_CMEHydroInstalledCapacityClear.UseVisualStyleBackColor = True
        '
        'dgv_CMRunofRiverInstalledCapacity
        '
        Me.dgv_CMRunofRiverInstalledCapacity.AllowUserToAddRows = False
        Me.dgv_CMRunofRiverInstalledCapacity.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMRunofRiverInstalledCapacity.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn73, Column16, DataGridViewTextBoxColumn74})
        Me.dgv_CMRunofRiverInstalledCapacity.Location = New System.Drawing.Point(272, 42)
        Me.dgv_CMRunofRiverInstalledCapacity.Name = "dgv_CMRunofRiverInstalledCapacity"
        Me.dgv_CMRunofRiverInstalledCapacity.RowHeadersVisible = False
        Me.dgv_CMRunofRiverInstalledCapacity.Size = New System.Drawing.Size(244, 97)
        Me.dgv_CMRunofRiverInstalledCapacity.TabIndex = 7
        '
        'DataGridViewTextBoxColumn73
        '
        DataGridViewTextBoxColumn73.HeaderText = "Year"
        DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        DataGridViewTextBoxColumn73.Width = 70
        '
        'Column16
        '
        Column16.HeaderText = "Name"
        Column16.Name = "Column16"
        Column16.Width = 80
        '
        'DataGridViewTextBoxColumn74
        '
        DataGridViewTextBoxColumn74.HeaderText = "MW"
        DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'Label87
        '
        Label87.AutoSize = True
        Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label87.Location = New System.Drawing.Point(3, 174)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(124, 13)
        Label87.TabIndex = 11
        Label87.Text = "Pumping power units"
        '
        'Label88
        '
        Label88.AutoSize = True
        Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label88.Location = New System.Drawing.Point(269, 174)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(105, 13)
        Label88.TabIndex = 13
        Label88.Text = "Wind power units"
        '
        'dgv_CMPumpingInstalledCapacity
        '
        Me.dgv_CMPumpingInstalledCapacity.AllowUserToAddRows = False
        Me.dgv_CMPumpingInstalledCapacity.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMPumpingInstalledCapacity.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn75, Column17, DataGridViewTextBoxColumn76})
        Me.dgv_CMPumpingInstalledCapacity.Location = New System.Drawing.Point(9, 190)
        Me.dgv_CMPumpingInstalledCapacity.Name = "dgv_CMPumpingInstalledCapacity"
        Me.dgv_CMPumpingInstalledCapacity.RowHeadersVisible = False
        Me.dgv_CMPumpingInstalledCapacity.Size = New System.Drawing.Size(244, 104)
        Me.dgv_CMPumpingInstalledCapacity.TabIndex = 10
        '
        'DataGridViewTextBoxColumn75
        '
        DataGridViewTextBoxColumn75.HeaderText = "Year"
        DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        DataGridViewTextBoxColumn75.Width = 70
        '
        'Column17
        '
        Column17.HeaderText = "Name"
        Column17.Name = "Column17"
        Column17.Width = 80
        '
        'DataGridViewTextBoxColumn76
        '
        DataGridViewTextBoxColumn76.HeaderText = "MW"
        DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        '
        'dgv_CMHydroInstalledCapacity
        '
        Me.dgv_CMHydroInstalledCapacity.AllowUserToAddRows = False
        Me.dgv_CMHydroInstalledCapacity.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMHydroInstalledCapacity.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn77, Column15, DataGridViewTextBoxColumn78})
        Me.dgv_CMHydroInstalledCapacity.Location = New System.Drawing.Point(9, 42)
        Me.dgv_CMHydroInstalledCapacity.Name = "dgv_CMHydroInstalledCapacity"
        Me.dgv_CMHydroInstalledCapacity.RowHeadersVisible = False
        Me.dgv_CMHydroInstalledCapacity.Size = New System.Drawing.Size(244, 97)
        Me.dgv_CMHydroInstalledCapacity.TabIndex = 6
        '
        'DataGridViewTextBoxColumn77
        '
        DataGridViewTextBoxColumn77.HeaderText = "Year"
        DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        DataGridViewTextBoxColumn77.Width = 70
        '
        'Column15
        '
        Column15.HeaderText = "Name"
        Column15.Name = "Column15"
        Column15.Width = 80
        '
        'DataGridViewTextBoxColumn78
        '
        DataGridViewTextBoxColumn78.HeaderText = "MW"
        DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'dgv_CMWindInstalledCapacity
        '
        Me.dgv_CMWindInstalledCapacity.AllowUserToAddRows = False
        Me.dgv_CMWindInstalledCapacity.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMWindInstalledCapacity.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn79, Column18, DataGridViewTextBoxColumn80})
        Me.dgv_CMWindInstalledCapacity.Location = New System.Drawing.Point(272, 190)
        Me.dgv_CMWindInstalledCapacity.Name = "dgv_CMWindInstalledCapacity"
        Me.dgv_CMWindInstalledCapacity.RowHeadersVisible = False
        Me.dgv_CMWindInstalledCapacity.Size = New System.Drawing.Size(244, 106)
        Me.dgv_CMWindInstalledCapacity.TabIndex = 12
        '
        'DataGridViewTextBoxColumn79
        '
        DataGridViewTextBoxColumn79.HeaderText = "Year"
        DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        DataGridViewTextBoxColumn79.Width = 70
        '
        'Column18
        '
        Column18.HeaderText = "Name"
        Column18.Name = "Column18"
        Column18.Width = 80
        '
        'DataGridViewTextBoxColumn80
        '
        DataGridViewTextBoxColumn80.HeaderText = "MW"
        DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'Label89
        '
        Label89.AutoSize = True
        Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label89.Location = New System.Drawing.Point(6, 26)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(139, 13)
        Label89.TabIndex = 8
        Label89.Text = "Large hydropower units"
        '
        'Label90
        '
        Label90.AutoSize = True
        Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label90.Location = New System.Drawing.Point(269, 26)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(143, 13)
        Label90.TabIndex = 9
        Label90.Text = "Run-of-river power units"
        '
        'Panel17
        '
        Panel17.BackColor = System.Drawing.Color.LightGray
        Panel17.Controls.Add(Label81)
        Panel17.Controls.Add(Me.btn_CMNWindLifetimeSave)
        Panel17.Controls.Add(Me.btn_CMNWindLifetimeClear)
        Panel17.Controls.Add(Me.btn_CMNPumpingLifetimeSave)
        Panel17.Controls.Add(Me.btn_CMNPumpingLifetimeClear)
        Panel17.Controls.Add(Me.btn_CMNRunofriverLifetimeSave)
        Panel17.Controls.Add(Me.btn_CMNRunofriverLifetimeClear)
        Panel17.Controls.Add(Me.btn_CMNHydroLifetimeSave)
        Panel17.Controls.Add(Me.btn_CMNHydroLifetimeClear)
        Panel17.Controls.Add(Me.dgv_CMNRunofriverLifetime)
        Panel17.Controls.Add(Label82)
        Panel17.Controls.Add(Label83)
        Panel17.Controls.Add(Me.dgv_CMNPumpingLifetime)
        Panel17.Controls.Add(Me.dgv_CMNHydroLifetime)
        Panel17.Controls.Add(Me.dgv_CMNWindLifetime)
        Panel17.Controls.Add(Label84)
        Panel17.Controls.Add(Label85)
        Panel17.Location = New System.Drawing.Point(582, 14)
        Panel17.Name = "Panel17"
        Panel17.Size = New System.Drawing.Size(525, 330)
        Panel17.TabIndex = 15
        '
        'Label81
        '
        Label81.AutoSize = True
        Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label81.Location = New System.Drawing.Point(6, 0)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(180, 13)
        Label81.TabIndex = 22
        Label81.Text = "New Renewable Units Lifetime"
        '
        'btn_CMNWindLifetimeSave
        '
        Me.btn_CMNWindLifetimeSave.Location = New System.Drawing.Point(360, 273)
        Me.btn_CMNWindLifetimeSave.Name = "btn_CMNWindLifetimeSave"
        Me.btn_CMNWindLifetimeSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNWindLifetimeSave.TabIndex = 21
        Me.btn_CMNWindLifetimeSave.Text = "Save"
        Me.btn_CMNWindLifetimeSave.UseVisualStyleBackColor = True
        '
        'btn_CMNWindLifetimeClear
        '
        Me.btn_CMNWindLifetimeClear.Location = New System.Drawing.Point(441, 273)
        Me.btn_CMNWindLifetimeClear.Name = "btn_CMNWindLifetimeClear"
        Me.btn_CMNWindLifetimeClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNWindLifetimeClear.TabIndex = 20
        Me.btn_CMNWindLifetimeClear.Text = "Clear"
        Me.btn_CMNWindLifetimeClear.UseVisualStyleBackColor = True
        '
        'btn_CMNPumpingLifetimeSave
        '
        Me.btn_CMNPumpingLifetimeSave.Location = New System.Drawing.Point(97, 257)
        Me.btn_CMNPumpingLifetimeSave.Name = "btn_CMNPumpingLifetimeSave"
        Me.btn_CMNPumpingLifetimeSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNPumpingLifetimeSave.TabIndex = 19
        Me.btn_CMNPumpingLifetimeSave.Text = "Save"
        Me.btn_CMNPumpingLifetimeSave.UseVisualStyleBackColor = True
        '
        'btn_CMNPumpingLifetimeClear
        '
        Me.btn_CMNPumpingLifetimeClear.Location = New System.Drawing.Point(178, 257)
        Me.btn_CMNPumpingLifetimeClear.Name = "btn_CMNPumpingLifetimeClear"
        Me.btn_CMNPumpingLifetimeClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNPumpingLifetimeClear.TabIndex = 18
        Me.btn_CMNPumpingLifetimeClear.Text = "Clear"
        Me.btn_CMNPumpingLifetimeClear.UseVisualStyleBackColor = True
        '
        'btn_CMNRunofriverLifetimeSave
        '
        Me.btn_CMNRunofriverLifetimeSave.Location = New System.Drawing.Point(360, 125)
        Me.btn_CMNRunofriverLifetimeSave.Name = "btn_CMNRunofriverLifetimeSave"
        Me.btn_CMNRunofriverLifetimeSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNRunofriverLifetimeSave.TabIndex = 17
        Me.btn_CMNRunofriverLifetimeSave.Text = "Save"
        Me.btn_CMNRunofriverLifetimeSave.UseVisualStyleBackColor = True
        '
        'btn_CMNRunofriverLifetimeClear
        '
        Me.btn_CMNRunofriverLifetimeClear.Location = New System.Drawing.Point(441, 125)
        Me.btn_CMNRunofriverLifetimeClear.Name = "btn_CMNRunofriverLifetimeClear"
        Me.btn_CMNRunofriverLifetimeClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNRunofriverLifetimeClear.TabIndex = 16
        Me.btn_CMNRunofriverLifetimeClear.Text = "Clear"
        Me.btn_CMNRunofriverLifetimeClear.UseVisualStyleBackColor = True
        '
        'btn_CMNHydroLifetimeSave
        '
        Me.btn_CMNHydroLifetimeSave.Location = New System.Drawing.Point(97, 125)
        Me.btn_CMNHydroLifetimeSave.Name = "btn_CMNHydroLifetimeSave"
        Me.btn_CMNHydroLifetimeSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNHydroLifetimeSave.TabIndex = 15
        Me.btn_CMNHydroLifetimeSave.Text = "Save"
        Me.btn_CMNHydroLifetimeSave.UseVisualStyleBackColor = True
        '
        'btn_CMNHydroLifetimeClear
        '
        Me.btn_CMNHydroLifetimeClear.Location = New System.Drawing.Point(178, 125)
        Me.btn_CMNHydroLifetimeClear.Name = "btn_CMNHydroLifetimeClear"
        Me.btn_CMNHydroLifetimeClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNHydroLifetimeClear.TabIndex = 14
        Me.btn_CMNHydroLifetimeClear.Text = "Clear"
        Me.btn_CMNHydroLifetimeClear.UseVisualStyleBackColor = True
        '
        'dgv_CMNRunofriverLifetime
        '
        Me.dgv_CMNRunofriverLifetime.AllowUserToAddRows = False
        Me.dgv_CMNRunofriverLifetime.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNRunofriverLifetime.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn65, DataGridViewTextBoxColumn66})
        Me.dgv_CMNRunofriverLifetime.Location = New System.Drawing.Point(272, 42)
        Me.dgv_CMNRunofriverLifetime.Name = "dgv_CMNRunofriverLifetime"
        Me.dgv_CMNRunofriverLifetime.RowHeadersVisible = False
        Me.dgv_CMNRunofriverLifetime.Size = New System.Drawing.Size(244, 77)
        Me.dgv_CMNRunofriverLifetime.TabIndex = 7
        '
        'DataGridViewTextBoxColumn65
        '
        DataGridViewTextBoxColumn65.HeaderText = "Name"
        DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        DataGridViewTextBoxColumn65.Width = 120
        '
        'DataGridViewTextBoxColumn66
        '
        DataGridViewTextBoxColumn66.HeaderText = "Years"
        DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        DataGridViewTextBoxColumn66.Width = 120
        '
        'Label82
        '
        Label82.AutoSize = True
        Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label82.Location = New System.Drawing.Point(6, 158)
        Label82.Name = "Label82"
        Label82.Size = New System.Drawing.Size(124, 13)
        Label82.TabIndex = 11
        Label82.Text = "Pumping power units"
        '
        'Label83
        '
        Label83.AutoSize = True
        Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label83.Location = New System.Drawing.Point(269, 158)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(105, 13)
        Label83.TabIndex = 13
        Label83.Text = "Wind power units"
        '
        'dgv_CMNPumpingLifetime
        '
        Me.dgv_CMNPumpingLifetime.AllowUserToAddRows = False
        Me.dgv_CMNPumpingLifetime.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNPumpingLifetime.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn67, DataGridViewTextBoxColumn68})
        Me.dgv_CMNPumpingLifetime.Location = New System.Drawing.Point(9, 174)
        Me.dgv_CMNPumpingLifetime.Name = "dgv_CMNPumpingLifetime"
        Me.dgv_CMNPumpingLifetime.RowHeadersVisible = False
        Me.dgv_CMNPumpingLifetime.Size = New System.Drawing.Size(244, 77)
        Me.dgv_CMNPumpingLifetime.TabIndex = 10
        '
        'DataGridViewTextBoxColumn67
        '
        DataGridViewTextBoxColumn67.HeaderText = "Name"
        DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        DataGridViewTextBoxColumn67.Width = 120
        '
        'DataGridViewTextBoxColumn68
        '
        DataGridViewTextBoxColumn68.HeaderText = "Years"
        DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        DataGridViewTextBoxColumn68.Width = 120
        '
        'dgv_CMNHydroLifetime
        '
        Me.dgv_CMNHydroLifetime.AllowUserToAddRows = False
        Me.dgv_CMNHydroLifetime.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNHydroLifetime.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn69, DataGridViewTextBoxColumn70})
        Me.dgv_CMNHydroLifetime.Location = New System.Drawing.Point(9, 42)
        Me.dgv_CMNHydroLifetime.Name = "dgv_CMNHydroLifetime"
        Me.dgv_CMNHydroLifetime.RowHeadersVisible = False
        Me.dgv_CMNHydroLifetime.Size = New System.Drawing.Size(244, 77)
        Me.dgv_CMNHydroLifetime.TabIndex = 6
        '
        'DataGridViewTextBoxColumn69
        '
        DataGridViewTextBoxColumn69.HeaderText = "Name"
        DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        DataGridViewTextBoxColumn69.Width = 120
        '
        'DataGridViewTextBoxColumn70
        '
        DataGridViewTextBoxColumn70.HeaderText = "Years"
        DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        DataGridViewTextBoxColumn70.Width = 120
        '
        'dgv_CMNWindLifetime
        '
        Me.dgv_CMNWindLifetime.AllowUserToAddRows = False
        Me.dgv_CMNWindLifetime.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNWindLifetime.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn71, DataGridViewTextBoxColumn72})
        Me.dgv_CMNWindLifetime.Location = New System.Drawing.Point(272, 174)
        Me.dgv_CMNWindLifetime.Name = "dgv_CMNWindLifetime"
        Me.dgv_CMNWindLifetime.RowHeadersVisible = False
        Me.dgv_CMNWindLifetime.Size = New System.Drawing.Size(244, 95)
        Me.dgv_CMNWindLifetime.TabIndex = 12
        '
        'DataGridViewTextBoxColumn71
        '
        DataGridViewTextBoxColumn71.HeaderText = "Name"
        DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        DataGridViewTextBoxColumn71.Width = 120
        '
        'DataGridViewTextBoxColumn72
        '
        DataGridViewTextBoxColumn72.HeaderText = "Years"
        DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        DataGridViewTextBoxColumn72.Width = 120
        '
        'Label84
        '
        Label84.AutoSize = True
        Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label84.Location = New System.Drawing.Point(6, 26)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(139, 13)
        Label84.TabIndex = 8
        Label84.Text = "Large hydropower units"
        '
        'Label85
        '
        Label85.AutoSize = True
        Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label85.Location = New System.Drawing.Point(269, 26)
        Label85.Name = "Label85"
        Label85.Size = New System.Drawing.Size(143, 13)
        Label85.TabIndex = 9
        Label85.Text = "Run-of-river power units"
        '
    End Sub

End Class
