Partial Class Form_CombinedModel
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeGeneralSettingsAndUnitsLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_CombinedModel))
        Me.TabPage5.BackColor = System.Drawing.Color.Transparent
        Me.TabPage5.Controls.Add(Me.Panel28)
        Me.TabPage5.Controls.Add(Me.Panel27)
        Me.TabPage5.Controls.Add(Me.Panel24)
        Me.TabPage5.Controls.Add(Me.Panel25)
        Me.TabPage5.Controls.Add(Me.Panel26)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1141, 648)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "General Settings"
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.LightGray
        Me.Panel28.Controls.Add(Me.Label97)
        Me.Panel28.Controls.Add(Me.txt_CMMinPumpingReservelevel)
        Me.Panel28.Controls.Add(Me.Label96)
        Me.Panel28.Controls.Add(Me.txt_CMMaxPumpingReservelevel)
        Me.Panel28.Controls.Add(Me.btn_CMHydroReservoirsSave)
        Me.Panel28.Controls.Add(Me.Label112)
        Me.Panel28.Controls.Add(Me.Label113)
        Me.Panel28.Controls.Add(Me.txt_CMPumpingInitialReserve)
        Me.Panel28.Controls.Add(Me.txt_CMHydroInitialReserve)
        Me.Panel28.Controls.Add(Me.txt_CMMaxHydroReservelevel)
        Me.Panel28.Controls.Add(Me.Label114)
        Me.Panel28.Controls.Add(Me.Label111)
        Me.Panel28.Location = New System.Drawing.Point(492, 347)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(336, 268)
        Me.Panel28.TabIndex = 30
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(10, 195)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(173, 13)
        Me.Label97.TabIndex = 49
        Me.Label97.Text = "Min. Pumpimg reservoir level "
        '
        'txt_CMMinPumpingReservelevel
        '
        Me.txt_CMMinPumpingReservelevel.Location = New System.Drawing.Point(13, 219)
        Me.txt_CMMinPumpingReservelevel.Name = "txt_CMMinPumpingReservelevel"
        Me.txt_CMMinPumpingReservelevel.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMMinPumpingReservelevel.TabIndex = 48
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(10, 149)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(176, 13)
        Me.Label96.TabIndex = 47
        Me.Label96.Text = "Máx. Pumpimg reservoir level "
        '
        'txt_CMMaxPumpingReservelevel
        '
        Me.txt_CMMaxPumpingReservelevel.Location = New System.Drawing.Point(13, 165)
        Me.txt_CMMaxPumpingReservelevel.Name = "txt_CMMaxPumpingReservelevel"
        Me.txt_CMMaxPumpingReservelevel.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMMaxPumpingReservelevel.TabIndex = 46
        '
        'btn_CMHydroReservoirsSave
        '
        Me.btn_CMHydroReservoirsSave.Location = New System.Drawing.Point(252, 239)
        Me.btn_CMHydroReservoirsSave.Name = "btn_CMHydroReservoirsSave"
        Me.btn_CMHydroReservoirsSave.Size = New System.Drawing.Size(75, 26)
        Me.btn_CMHydroReservoirsSave.TabIndex = 45
        Me.btn_CMHydroReservoirsSave.Text = "Save"
        Me.btn_CMHydroReservoirsSave.UseVisualStyleBackColor = True
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.Location = New System.Drawing.Point(191, 149)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(136, 13)
        Me.Label112.TabIndex = 44
        Me.Label112.Text = "Pumping Initial reserve"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(10, 77)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(157, 13)
        Me.Label113.TabIndex = 43
        Me.Label113.Text = "Large Hydro Initial reserve"
        '
        'txt_CMPumpingInitialReserve
        '
        Me.txt_CMPumpingInitialReserve.Location = New System.Drawing.Point(194, 165)
        Me.txt_CMPumpingInitialReserve.Name = "txt_CMPumpingInitialReserve"
        Me.txt_CMPumpingInitialReserve.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMPumpingInitialReserve.TabIndex = 42
        '
        'txt_CMHydroInitialReserve
        '
        Me.txt_CMHydroInitialReserve.Location = New System.Drawing.Point(13, 93)
        Me.txt_CMHydroInitialReserve.Name = "txt_CMHydroInitialReserve"
        Me.txt_CMHydroInitialReserve.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMHydroInitialReserve.TabIndex = 41
        '
        'txt_CMMaxHydroReservelevel
        '
        Me.txt_CMMaxHydroReservelevel.Location = New System.Drawing.Point(13, 47)
        Me.txt_CMMaxHydroReservelevel.Name = "txt_CMMaxHydroReservelevel"
        Me.txt_CMMaxHydroReservelevel.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMMaxHydroReservelevel.TabIndex = 39
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(10, 31)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(155, 13)
        Me.Label114.TabIndex = 40
        Me.Label114.Text = "Máx. Hydro reservoir level"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(20, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(145, 13)
        Me.Label111.TabIndex = 23
        Me.Label111.Text = "Hydro Reservoirs (MWh)"
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.LightGray
        Me.Panel27.Controls.Add(Me.GroupBox1)
        Me.Panel27.Controls.Add(Me.Label91)
        Me.Panel27.Controls.Add(Me.txt_CMEmissionsChoice)
        Me.Panel27.Controls.Add(Me.btn_OtherConsiderationsSave)
        Me.Panel27.Controls.Add(Me.Label106)
        Me.Panel27.Controls.Add(Me.btn_CMReferenceMarginCalculation)
        Me.Panel27.Controls.Add(Me.txt_CMSpinReserve)
        Me.Panel27.Controls.Add(Me.Label99)
        Me.Panel27.Controls.Add(Me.Label110)
        Me.Panel27.Controls.Add(Me.Label108)
        Me.Panel27.Controls.Add(Me.Label109)
        Me.Panel27.Controls.Add(Me.txt_CMEmissionsCost)
        Me.Panel27.Controls.Add(Me.txt_CMDiscountRate)
        Me.Panel27.Controls.Add(Me.txt_CMPumpingCosts)
        Me.Panel27.Controls.Add(Me.Label107)
        Me.Panel27.Location = New System.Drawing.Point(764, 26)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(357, 298)
        Me.Panel27.TabIndex = 29
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdb_CMEmissionsVariations)
        Me.GroupBox1.Controls.Add(Me.rdb_CMEmissionsVCancel)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(190, 166)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(132, 77)
        Me.GroupBox1.TabIndex = 48
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Emissions Variation"
        '
        'rdb_CMEmissionsVariations
        '
        Me.rdb_CMEmissionsVariations.AutoSize = True
        Me.rdb_CMEmissionsVariations.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_CMEmissionsVariations.Location = New System.Drawing.Point(8, 27)
        Me.rdb_CMEmissionsVariations.Name = "rdb_CMEmissionsVariations"
        Me.rdb_CMEmissionsVariations.Size = New System.Drawing.Size(115, 17)
        Me.rdb_CMEmissionsVariations.TabIndex = 44
        Me.rdb_CMEmissionsVariations.Text = "Emissions Variation"
        Me.rdb_CMEmissionsVariations.UseVisualStyleBackColor = True
        '
        'rdb_CMEmissionsVCancel
        '
        Me.rdb_CMEmissionsVCancel.AutoSize = True
        Me.rdb_CMEmissionsVCancel.Checked = True
        Me.rdb_CMEmissionsVCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdb_CMEmissionsVCancel.Location = New System.Drawing.Point(8, 52)
        Me.rdb_CMEmissionsVCancel.Name = "rdb_CMEmissionsVCancel"
        Me.rdb_CMEmissionsVCancel.Size = New System.Drawing.Size(58, 17)
        Me.rdb_CMEmissionsVCancel.TabIndex = 47
        Me.rdb_CMEmissionsVCancel.TabStop = True
        Me.rdb_CMEmissionsVCancel.Text = "Cancel"
        Me.rdb_CMEmissionsVCancel.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(10, 230)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(92, 13)
        Me.Label91.TabIndex = 46
        Me.Label91.Text = "Emissions (ton)"
        '
        'txt_CMEmissionsChoice
        '
        Me.txt_CMEmissionsChoice.Location = New System.Drawing.Point(13, 251)
        Me.txt_CMEmissionsChoice.Name = "txt_CMEmissionsChoice"
        Me.txt_CMEmissionsChoice.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMEmissionsChoice.TabIndex = 45
        '
        'btn_OtherConsiderationsSave
        '
        Me.btn_OtherConsiderationsSave.Location = New System.Drawing.Point(279, 266)
        Me.btn_OtherConsiderationsSave.Name = "btn_OtherConsiderationsSave"
        Me.btn_OtherConsiderationsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_OtherConsiderationsSave.TabIndex = 18
        Me.btn_OtherConsiderationsSave.Text = "Save"
        Me.btn_OtherConsiderationsSave.UseVisualStyleBackColor = True
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(160, 39)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(174, 13)
        Me.Label106.TabIndex = 43
        Me.Label106.Text = "Reference Margin calculation"
        '
        'btn_CMReferenceMarginCalculation
        '
        Me.btn_CMReferenceMarginCalculation.Location = New System.Drawing.Point(163, 60)
        Me.btn_CMReferenceMarginCalculation.Name = "btn_CMReferenceMarginCalculation"
        Me.btn_CMReferenceMarginCalculation.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMReferenceMarginCalculation.TabIndex = 42
        Me.btn_CMReferenceMarginCalculation.Text = "Start"
        Me.btn_CMReferenceMarginCalculation.UseVisualStyleBackColor = True
        '
        'txt_CMSpinReserve
        '
        Me.txt_CMSpinReserve.Location = New System.Drawing.Point(13, 121)
        Me.txt_CMSpinReserve.Name = "txt_CMSpinReserve"
        Me.txt_CMSpinReserve.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMSpinReserve.TabIndex = 41
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(10, 95)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(99, 13)
        Me.Label99.TabIndex = 40
        Me.Label99.Text = "Spin reserve (%)"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(20, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(124, 13)
        Me.Label110.TabIndex = 39
        Me.Label110.Text = "Other considerations"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(160, 95)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(194, 13)
        Me.Label108.TabIndex = 38
        Me.Label108.Text = "Emissions allowance cost (€/ton)"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(10, 39)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(109, 13)
        Me.Label109.TabIndex = 37
        Me.Label109.Text = "Discount Rate (%)"
        '
        'txt_CMEmissionsCost
        '
        Me.txt_CMEmissionsCost.Location = New System.Drawing.Point(163, 121)
        Me.txt_CMEmissionsCost.Name = "txt_CMEmissionsCost"
        Me.txt_CMEmissionsCost.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMEmissionsCost.TabIndex = 36
        '
        'txt_CMDiscountRate
        '
        Me.txt_CMDiscountRate.Location = New System.Drawing.Point(14, 63)
        Me.txt_CMDiscountRate.Name = "txt_CMDiscountRate"
        Me.txt_CMDiscountRate.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMDiscountRate.TabIndex = 35
        '
        'txt_CMPumpingCosts
        '
        Me.txt_CMPumpingCosts.Location = New System.Drawing.Point(13, 183)
        Me.txt_CMPumpingCosts.Name = "txt_CMPumpingCosts"
        Me.txt_CMPumpingCosts.Size = New System.Drawing.Size(100, 20)
        Me.txt_CMPumpingCosts.TabIndex = 27
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(11, 158)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(138, 13)
        Me.Label107.TabIndex = 28
        Me.Label107.Text = "Pumping Cost (€/MWh)"
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.LightGray
        Me.Panel24.Controls.Add(Me.btn_CMPeakLoadSave)
        Me.Panel24.Controls.Add(Me.btn_CMPeakLoadClear)
        Me.Panel24.Controls.Add(Me.Label105)
        Me.Panel24.Controls.Add(Me.dgv_CMPeakLoad)
        Me.Panel24.Location = New System.Drawing.Point(842, 347)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(289, 222)
        Me.Panel24.TabIndex = 24
        '
        'btn_CMPeakLoadSave
        '
        Me.btn_CMPeakLoadSave.Location = New System.Drawing.Point(112, 191)
        Me.btn_CMPeakLoadSave.Name = "btn_CMPeakLoadSave"
        Me.btn_CMPeakLoadSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMPeakLoadSave.TabIndex = 23
        Me.btn_CMPeakLoadSave.Text = "Save"
        Me.btn_CMPeakLoadSave.UseVisualStyleBackColor = True
        '
        'btn_CMPeakLoadClear
        '
        Me.btn_CMPeakLoadClear.Location = New System.Drawing.Point(189, 191)
        Me.btn_CMPeakLoadClear.Name = "btn_CMPeakLoadClear"
        Me.btn_CMPeakLoadClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMPeakLoadClear.TabIndex = 22
        Me.btn_CMPeakLoadClear.Text = "Clear"
        Me.btn_CMPeakLoadClear.UseVisualStyleBackColor = True
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(21, 9)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(64, 13)
        Me.Label105.TabIndex = 12
        Me.Label105.Text = "Peak load"
        '
        'dgv_CMPeakLoad
        '
        Me.dgv_CMPeakLoad.AllowUserToAddRows = False
        Me.dgv_CMPeakLoad.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMPeakLoad.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column24, Me.Column25})
        Me.dgv_CMPeakLoad.Location = New System.Drawing.Point(24, 35)
        Me.dgv_CMPeakLoad.Name = "dgv_CMPeakLoad"
        Me.dgv_CMPeakLoad.RowHeadersVisible = False
        Me.dgv_CMPeakLoad.Size = New System.Drawing.Size(240, 150)
        Me.dgv_CMPeakLoad.TabIndex = 11
        '
        'Column24
        '
        Me.Column24.HeaderText = "Year"
        Me.Column24.Name = "Column24"
        Me.Column24.Width = 120
        '
        'Column25
        '
        Me.Column25.HeaderText = "MW"
        Me.Column25.Name = "Column25"
        Me.Column25.Width = 115
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.LightGray
        Me.Panel25.Controls.Add(Me.Label102)
        Me.Panel25.Controls.Add(Me.btn_CMInflowsSave)
        Me.Panel25.Controls.Add(Me.btn_CMInflowsClear)
        Me.Panel25.Controls.Add(Me.dgv_CMInflows)
        Me.Panel25.Location = New System.Drawing.Point(22, 347)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(456, 283)
        Me.Panel25.TabIndex = 23
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(21, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(47, 13)
        Me.Label102.TabIndex = 22
        Me.Label102.Text = "Inflows"
        '
        'btn_CMInflowsSave
        '
        Me.btn_CMInflowsSave.Location = New System.Drawing.Point(278, 245)
        Me.btn_CMInflowsSave.Name = "btn_CMInflowsSave"
        Me.btn_CMInflowsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMInflowsSave.TabIndex = 21
        Me.btn_CMInflowsSave.Text = "Save"
        Me.btn_CMInflowsSave.UseVisualStyleBackColor = True
        '
        'btn_CMInflowsClear
        '
        Me.btn_CMInflowsClear.Location = New System.Drawing.Point(359, 245)
        Me.btn_CMInflowsClear.Name = "btn_CMInflowsClear"
        Me.btn_CMInflowsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMInflowsClear.TabIndex = 20
        Me.btn_CMInflowsClear.Text = "Clear"
        Me.btn_CMInflowsClear.UseVisualStyleBackColor = True
        '
        'dgv_CMInflows
        '
        Me.dgv_CMInflows.AllowUserToAddRows = False
        Me.dgv_CMInflows.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMInflows.Location = New System.Drawing.Point(20, 25)
        Me.dgv_CMInflows.Name = "dgv_CMInflows"
        Me.dgv_CMInflows.RowHeadersVisible = False
        Me.dgv_CMInflows.Size = New System.Drawing.Size(415, 214)
        Me.dgv_CMInflows.TabIndex = 0
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.LightGray
        Me.Panel26.Controls.Add(Me.btn_CMWindAvailabilitySave)
        Me.Panel26.Controls.Add(Me.btn_CMWindAvailabilityClear)
        Me.Panel26.Controls.Add(Me.btn_CMRoRAvailabilitySave)
        Me.Panel26.Controls.Add(Me.btn_CMRoRAvailabilityClear)
        Me.Panel26.Controls.Add(Me.dgv_CMWindAvailability)
        Me.Panel26.Controls.Add(Me.dgv_CMRoRAvailability)
        Me.Panel26.Controls.Add(Me.Label103)
        Me.Panel26.Controls.Add(Me.Label104)
        Me.Panel26.Location = New System.Drawing.Point(22, 26)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(722, 298)
        Me.Panel26.TabIndex = 21
        '
        'btn_CMWindAvailabilitySave
        '
        Me.btn_CMWindAvailabilitySave.Location = New System.Drawing.Point(556, 266)
        Me.btn_CMWindAvailabilitySave.Name = "btn_CMWindAvailabilitySave"
        Me.btn_CMWindAvailabilitySave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMWindAvailabilitySave.TabIndex = 17
        Me.btn_CMWindAvailabilitySave.Text = "Save"
        Me.btn_CMWindAvailabilitySave.UseVisualStyleBackColor = True
        '
        'btn_CMWindAvailabilityClear
        '
        Me.btn_CMWindAvailabilityClear.Location = New System.Drawing.Point(637, 266)
        Me.btn_CMWindAvailabilityClear.Name = "btn_CMWindAvailabilityClear"
        Me.btn_CMWindAvailabilityClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMWindAvailabilityClear.TabIndex = 16
        Me.btn_CMWindAvailabilityClear.Text = "Clear"
        Me.btn_CMWindAvailabilityClear.UseVisualStyleBackColor = True
        '
        'btn_CMRoRAvailabilitySave
        '
        Me.btn_CMRoRAvailabilitySave.Location = New System.Drawing.Point(197, 268)
        Me.btn_CMRoRAvailabilitySave.Name = "btn_CMRoRAvailabilitySave"
        Me.btn_CMRoRAvailabilitySave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMRoRAvailabilitySave.TabIndex = 15
        Me.btn_CMRoRAvailabilitySave.Text = "Save"
        Me.btn_CMRoRAvailabilitySave.UseVisualStyleBackColor = True
        '
        'btn_CMRoRAvailabilityClear
        '
        Me.btn_CMRoRAvailabilityClear.Location = New System.Drawing.Point(278, 268)
        Me.btn_CMRoRAvailabilityClear.Name = "btn_CMRoRAvailabilityClear"
        Me.btn_CMRoRAvailabilityClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMRoRAvailabilityClear.TabIndex = 14
        Me.btn_CMRoRAvailabilityClear.Text = "Clear"
        Me.btn_CMRoRAvailabilityClear.UseVisualStyleBackColor = True
        '
        'dgv_CMWindAvailability
        '
        Me.dgv_CMWindAvailability.AllowUserToAddRows = False
        Me.dgv_CMWindAvailability.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMWindAvailability.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96})
        Me.dgv_CMWindAvailability.Location = New System.Drawing.Point(368, 42)
        Me.dgv_CMWindAvailability.Name = "dgv_CMWindAvailability"
        Me.dgv_CMWindAvailability.RowHeadersVisible = False
        Me.dgv_CMWindAvailability.Size = New System.Drawing.Size(344, 220)
        Me.dgv_CMWindAvailability.TabIndex = 7
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.HeaderText = "Trimester"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.HeaderText = "Hours"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.HeaderText = "Availability"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.Width = 123
        '
        'dgv_CMRoRAvailability
        '
        Me.dgv_CMRoRAvailability.AllowUserToAddRows = False
        Me.dgv_CMRoRAvailability.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMRoRAvailability.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99})
        Me.dgv_CMRoRAvailability.Location = New System.Drawing.Point(9, 42)
        Me.dgv_CMRoRAvailability.Name = "dgv_CMRoRAvailability"
        Me.dgv_CMRoRAvailability.RowHeadersVisible = False
        Me.dgv_CMRoRAvailability.Size = New System.Drawing.Size(344, 220)
        Me.dgv_CMRoRAvailability.TabIndex = 6
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.HeaderText = "Trimester"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.HeaderText = "Hours"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.HeaderText = "Availability"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        Me.DataGridViewTextBoxColumn99.Width = 123
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(6, 16)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(212, 13)
        Me.Label103.TabIndex = 8
        Me.Label103.Text = "Run-of-River power units availability"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(365, 16)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(169, 13)
        Me.Label104.TabIndex = 9
        Me.Label104.Text = "Wind power units availability"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.Panel_LMdate)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1155, 680)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Model Elements Id"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(600, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(389, 219)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(1029, 632)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Back"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightGray
        Me.Panel2.Controls.Add(Me.btn_CMECoalClear)
        Me.Panel2.Controls.Add(Me.btn_CMEGasClear)
        Me.Panel2.Controls.Add(Me.btn_CMExistentUnitsValidation)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.btn_CMExistentUnitsSave)
        Me.Panel2.Controls.Add(Me.dgv_CMEHydro)
        Me.Panel2.Controls.Add(Me.dgv_CMEPumping)
        Me.Panel2.Controls.Add(Me.dgv_CMERunofriver)
        Me.Panel2.Controls.Add(Me.dgv_CMEWind)
        Me.Panel2.Controls.Add(Me.dgv_CMEGas)
        Me.Panel2.Controls.Add(Me.dgv_CMECoal)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Location = New System.Drawing.Point(73, 231)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(916, 198)
        Me.Panel2.TabIndex = 3
        '
        'btn_CMECoalClear
        '
        Me.btn_CMECoalClear.Location = New System.Drawing.Point(77, 143)
        Me.btn_CMECoalClear.Name = "btn_CMECoalClear"
        Me.btn_CMECoalClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMECoalClear.TabIndex = 23
        Me.btn_CMECoalClear.Text = "Clear"
        Me.btn_CMECoalClear.UseVisualStyleBackColor = True
        '
        'btn_CMEGasClear
        '
        Me.btn_CMEGasClear.Location = New System.Drawing.Point(226, 140)
        Me.btn_CMEGasClear.Name = "btn_CMEGasClear"
        Me.btn_CMEGasClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMEGasClear.TabIndex = 22
        Me.btn_CMEGasClear.Text = "Clear"
        Me.btn_CMEGasClear.UseVisualStyleBackColor = True
        '
        'btn_CMExistentUnitsValidation
        '
        Me.btn_CMExistentUnitsValidation.Location = New System.Drawing.Point(718, 172)
        Me.btn_CMExistentUnitsValidation.Name = "btn_CMExistentUnitsValidation"
        Me.btn_CMExistentUnitsValidation.Size = New System.Drawing.Size(100, 23)
        Me.btn_CMExistentUnitsValidation.TabIndex = 17
        Me.btn_CMExistentUnitsValidation.Text = "Units Validation"
        Me.btn_CMExistentUnitsValidation.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(750, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 13)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Wind"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(602, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 13)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Pumping"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(453, 21)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(74, 13)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Run-of-river"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(304, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 13)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Large Hydro"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(155, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 13)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Gas"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Coal "
        '
        'btn_CMExistentUnitsSave
        '
        Me.btn_CMExistentUnitsSave.Location = New System.Drawing.Point(822, 172)
        Me.btn_CMExistentUnitsSave.Name = "btn_CMExistentUnitsSave"
        Me.btn_CMExistentUnitsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMExistentUnitsSave.TabIndex = 10
        Me.btn_CMExistentUnitsSave.Text = "Save"
        Me.btn_CMExistentUnitsSave.UseVisualStyleBackColor = True
        '
        'dgv_CMEHydro
        '
        Me.dgv_CMEHydro.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMEHydro.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.dgv_CMEHydro.Location = New System.Drawing.Point(307, 37)
        Me.dgv_CMEHydro.Name = "dgv_CMEHydro"
        Me.dgv_CMEHydro.RowHeadersVisible = False
        Me.dgv_CMEHydro.Size = New System.Drawing.Size(143, 100)
        Me.dgv_CMEHydro.TabIndex = 6
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 140
        '
        'dgv_CMEPumping
        '
        Me.dgv_CMEPumping.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMEPumping.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3})
        Me.dgv_CMEPumping.Location = New System.Drawing.Point(605, 37)
        Me.dgv_CMEPumping.Name = "dgv_CMEPumping"
        Me.dgv_CMEPumping.RowHeadersVisible = False
        Me.dgv_CMEPumping.Size = New System.Drawing.Size(143, 100)
        Me.dgv_CMEPumping.TabIndex = 8
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 140
        '
        'dgv_CMERunofriver
        '
        Me.dgv_CMERunofriver.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMERunofriver.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4})
        Me.dgv_CMERunofriver.Location = New System.Drawing.Point(456, 37)
        Me.dgv_CMERunofriver.Name = "dgv_CMERunofriver"
        Me.dgv_CMERunofriver.RowHeadersVisible = False
        Me.dgv_CMERunofriver.Size = New System.Drawing.Size(143, 100)
        Me.dgv_CMERunofriver.TabIndex = 7
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 140
        '
        'dgv_CMEWind
        '
        Me.dgv_CMEWind.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMEWind.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5})
        Me.dgv_CMEWind.Location = New System.Drawing.Point(754, 37)
        Me.dgv_CMEWind.Name = "dgv_CMEWind"
        Me.dgv_CMEWind.RowHeadersVisible = False
        Me.dgv_CMEWind.Size = New System.Drawing.Size(143, 100)
        Me.dgv_CMEWind.TabIndex = 9
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 140
        '
        'dgv_CMEGas
        '
        Me.dgv_CMEGas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMEGas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.dgv_CMEGas.Location = New System.Drawing.Point(158, 37)
        Me.dgv_CMEGas.Name = "dgv_CMEGas"
        Me.dgv_CMEGas.RowHeadersVisible = False
        Me.dgv_CMEGas.Size = New System.Drawing.Size(143, 100)
        Me.dgv_CMEGas.TabIndex = 5
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 140
        '
        'dgv_CMECoal
        '
        Me.dgv_CMECoal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMECoal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.dgv_CMECoal.Location = New System.Drawing.Point(9, 37)
        Me.dgv_CMECoal.Name = "dgv_CMECoal"
        Me.dgv_CMECoal.RowHeadersVisible = False
        Me.dgv_CMECoal.Size = New System.Drawing.Size(143, 100)
        Me.dgv_CMECoal.TabIndex = 4
        '
        'Column1
        '
        Me.Column1.HeaderText = "Name"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 140
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(15, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(124, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Existent Power Units"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.Controls.Add(Me.btn_CMNCoalClear)
        Me.Panel1.Controls.Add(Me.btn_CMNGasClear)
        Me.Panel1.Controls.Add(Me.btn_CMNewUnitsValidation)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.btn_CMNewUnitsSave)
        Me.Panel1.Controls.Add(Me.dgv_CMNWind)
        Me.Panel1.Controls.Add(Me.dgv_CMNPumping)
        Me.Panel1.Controls.Add(Me.dgv_CMNRunofriver)
        Me.Panel1.Controls.Add(Me.dgv_CMNHydro)
        Me.Panel1.Controls.Add(Me.dgv_CMNGas)
        Me.Panel1.Controls.Add(Me.dgv_CMNCoal)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Location = New System.Drawing.Point(73, 446)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(916, 209)
        Me.Panel1.TabIndex = 2
        '
        'btn_CMNCoalClear
        '
        Me.btn_CMNCoalClear.Location = New System.Drawing.Point(77, 150)
        Me.btn_CMNCoalClear.Name = "btn_CMNCoalClear"
        Me.btn_CMNCoalClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNCoalClear.TabIndex = 28
        Me.btn_CMNCoalClear.Text = "Clear"
        Me.btn_CMNCoalClear.UseVisualStyleBackColor = True
        '
        'btn_CMNGasClear
        '
        Me.btn_CMNGasClear.Location = New System.Drawing.Point(226, 150)
        Me.btn_CMNGasClear.Name = "btn_CMNGasClear"
        Me.btn_CMNGasClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNGasClear.TabIndex = 27
        Me.btn_CMNGasClear.Text = "Clear"
        Me.btn_CMNGasClear.UseVisualStyleBackColor = True
        '
        'btn_CMNewUnitsValidation
        '
        Me.btn_CMNewUnitsValidation.Location = New System.Drawing.Point(716, 183)
        Me.btn_CMNewUnitsValidation.Name = "btn_CMNewUnitsValidation"
        Me.btn_CMNewUnitsValidation.Size = New System.Drawing.Size(102, 23)
        Me.btn_CMNewUnitsValidation.TabIndex = 23
        Me.btn_CMNewUnitsValidation.Text = "Units Validation"
        Me.btn_CMNewUnitsValidation.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(750, 28)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(36, 13)
        Me.Label18.TabIndex = 21
        Me.Label18.Text = "Wind"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(602, 28)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(55, 13)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "Pumping"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(453, 28)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(74, 13)
        Me.Label16.TabIndex = 19
        Me.Label16.Text = "Run-of-river"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(304, 28)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(76, 13)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "Large Hydro"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(155, 28)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 13)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "Gas"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(3, 28)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(36, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Coal "
        '
        'btn_CMNewUnitsSave
        '
        Me.btn_CMNewUnitsSave.Location = New System.Drawing.Point(822, 183)
        Me.btn_CMNewUnitsSave.Name = "btn_CMNewUnitsSave"
        Me.btn_CMNewUnitsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNewUnitsSave.TabIndex = 11
        Me.btn_CMNewUnitsSave.Text = "Save"
        Me.btn_CMNewUnitsSave.UseVisualStyleBackColor = True
        '
        'dgv_CMNWind
        '
        Me.dgv_CMNWind.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNWind.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11})
        Me.dgv_CMNWind.Location = New System.Drawing.Point(754, 44)
        Me.dgv_CMNWind.Name = "dgv_CMNWind"
        Me.dgv_CMNWind.RowHeadersVisible = False
        Me.dgv_CMNWind.Size = New System.Drawing.Size(143, 100)
        Me.dgv_CMNWind.TabIndex = 10
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 140
        '
        'dgv_CMNPumping
        '
        Me.dgv_CMNPumping.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNPumping.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10})
        Me.dgv_CMNPumping.Location = New System.Drawing.Point(605, 44)
        Me.dgv_CMNPumping.Name = "dgv_CMNPumping"
        Me.dgv_CMNPumping.RowHeadersVisible = False
        Me.dgv_CMNPumping.Size = New System.Drawing.Size(143, 100)
        Me.dgv_CMNPumping.TabIndex = 9
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 140
        '
        'dgv_CMNRunofriver
        '
        Me.dgv_CMNRunofriver.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNRunofriver.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9})
        Me.dgv_CMNRunofriver.Location = New System.Drawing.Point(456, 44)
        Me.dgv_CMNRunofriver.Name = "dgv_CMNRunofriver"
        Me.dgv_CMNRunofriver.RowHeadersVisible = False
        Me.dgv_CMNRunofriver.Size = New System.Drawing.Size(143, 100)
        Me.dgv_CMNRunofriver.TabIndex = 8
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 140
        '
        'dgv_CMNHydro
        '
        Me.dgv_CMNHydro.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNHydro.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8})
        Me.dgv_CMNHydro.Location = New System.Drawing.Point(307, 44)
        Me.dgv_CMNHydro.Name = "dgv_CMNHydro"
        Me.dgv_CMNHydro.RowHeadersVisible = False
        Me.dgv_CMNHydro.Size = New System.Drawing.Size(143, 100)
        Me.dgv_CMNHydro.TabIndex = 7
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 140
        '
        'dgv_CMNGas
        '
        Me.dgv_CMNGas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNGas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7})
        Me.dgv_CMNGas.Location = New System.Drawing.Point(158, 44)
        Me.dgv_CMNGas.Name = "dgv_CMNGas"
        Me.dgv_CMNGas.RowHeadersVisible = False
        Me.dgv_CMNGas.Size = New System.Drawing.Size(143, 100)
        Me.dgv_CMNGas.TabIndex = 6
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 140
        '
        'dgv_CMNCoal
        '
        Me.dgv_CMNCoal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNCoal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6})
        Me.dgv_CMNCoal.Location = New System.Drawing.Point(9, 44)
        Me.dgv_CMNCoal.Name = "dgv_CMNCoal"
        Me.dgv_CMNCoal.RowHeadersVisible = False
        Me.dgv_CMNCoal.Size = New System.Drawing.Size(143, 100)
        Me.dgv_CMNCoal.TabIndex = 5
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Name"
    End Sub

End Class
