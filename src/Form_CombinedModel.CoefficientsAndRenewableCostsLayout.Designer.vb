Partial Class Form_CombinedModel
    Inherits System.Windows.Forms.Form

    'NOTA: o procedimento que se segue é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeCoefficientsAndRenewableCostsLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_CombinedModel))
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.txt_CMGasEmissionsCoeficientA)
        Me.Panel14.Controls.Add(Me.txt_CMCoalEmissionsCoeficientB)
        Me.Panel14.Controls.Add(Me.txt_CMCoalEmissionsCoeficientC)
        Me.Panel14.Controls.Add(Me.txt_CMCoalEmissionsCoeficientA)
        Me.Panel14.Controls.Add(Me.Label66)
        Me.Panel14.Controls.Add(Me.Label65)
        Me.Panel14.Controls.Add(Me.Label64)
        Me.Panel14.Controls.Add(Me.Label63)
        Me.Panel14.Controls.Add(Me.Label62)
        Me.Panel14.Controls.Add(Me.Label61)
        Me.Panel14.Controls.Add(Me.btn_CMCoefficientsSave)
        Me.Panel14.Controls.Add(Me.Label60)
        Me.Panel14.Controls.Add(Me.Label59)
        Me.Panel14.Controls.Add(Me.PictureBox3)
        Me.Panel14.Controls.Add(Me.txt_CMGasFuelCoeficientB)
        Me.Panel14.Controls.Add(Me.txt_CMGasFuelCoeficientC)
        Me.Panel14.Controls.Add(Me.txt_CMGasFuelCoeficientA)
        Me.Panel14.Controls.Add(Me.txt_CMCoalFuelCoeficientB)
        Me.Panel14.Controls.Add(Me.txt_CMCoalFuelCoeficientC)
        Me.Panel14.Controls.Add(Me.txt_CMCoalFuelCoeficientA)
        Me.Panel14.Controls.Add(Me.Label58)
        Me.Panel14.Location = New System.Drawing.Point(6, 68)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(699, 231)
        Me.Panel14.TabIndex = 1
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(512, 170)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(14, 13)
        Me.Label73.TabIndex = 38
        Me.Label73.Text = "c"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(415, 170)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(14, 13)
        Me.Label74.TabIndex = 37
        Me.Label74.Text = "b"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(321, 170)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(14, 13)
        Me.Label75.TabIndex = 36
        Me.Label75.Text = "a"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(512, 100)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(14, 13)
        Me.Label76.TabIndex = 35
        Me.Label76.Text = "c"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(415, 100)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(14, 13)
        Me.Label77.TabIndex = 34
        Me.Label77.Text = "b"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(321, 100)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(14, 13)
        Me.Label78.TabIndex = 33
        Me.Label78.Text = "a"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(321, 151)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(129, 13)
        Me.Label79.TabIndex = 32
        Me.Label79.Text = "Emissions - Gas Units"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(321, 81)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(132, 13)
        Me.Label80.TabIndex = 31
        Me.Label80.Text = "Emissions - Coal Units"
        '
        'txt_CMGasEmissionsCoeficientB
        '
        Me.txt_CMGasEmissionsCoeficientB.Location = New System.Drawing.Point(418, 186)
        Me.txt_CMGasEmissionsCoeficientB.Name = "txt_CMGasEmissionsCoeficientB"
        Me.txt_CMGasEmissionsCoeficientB.Size = New System.Drawing.Size(88, 20)
        Me.txt_CMGasEmissionsCoeficientB.TabIndex = 30
        '
        'txt_CMGasEmissionsCoeficientC
        '
        Me.txt_CMGasEmissionsCoeficientC.Location = New System.Drawing.Point(512, 186)
        Me.txt_CMGasEmissionsCoeficientC.Name = "txt_CMGasEmissionsCoeficientC"
        Me.txt_CMGasEmissionsCoeficientC.Size = New System.Drawing.Size(88, 20)
        Me.txt_CMGasEmissionsCoeficientC.TabIndex = 29
        '
        'txt_CMGasEmissionsCoeficientA
        '
        Me.txt_CMGasEmissionsCoeficientA.Location = New System.Drawing.Point(324, 186)
        Me.txt_CMGasEmissionsCoeficientA.Name = "txt_CMGasEmissionsCoeficientA"
        Me.txt_CMGasEmissionsCoeficientA.Size = New System.Drawing.Size(88, 20)
        Me.txt_CMGasEmissionsCoeficientA.TabIndex = 28
        '
        'txt_CMCoalEmissionsCoeficientB
        '
        Me.txt_CMCoalEmissionsCoeficientB.Location = New System.Drawing.Point(418, 116)
        Me.txt_CMCoalEmissionsCoeficientB.Name = "txt_CMCoalEmissionsCoeficientB"
        Me.txt_CMCoalEmissionsCoeficientB.Size = New System.Drawing.Size(88, 20)
        Me.txt_CMCoalEmissionsCoeficientB.TabIndex = 27
        '
        'txt_CMCoalEmissionsCoeficientC
        '
        Me.txt_CMCoalEmissionsCoeficientC.Location = New System.Drawing.Point(512, 116)
        Me.txt_CMCoalEmissionsCoeficientC.Name = "txt_CMCoalEmissionsCoeficientC"
        Me.txt_CMCoalEmissionsCoeficientC.Size = New System.Drawing.Size(88, 20)
        Me.txt_CMCoalEmissionsCoeficientC.TabIndex = 26
        '
        'txt_CMCoalEmissionsCoeficientA
        '
        Me.txt_CMCoalEmissionsCoeficientA.Location = New System.Drawing.Point(324, 116)
        Me.txt_CMCoalEmissionsCoeficientA.Name = "txt_CMCoalEmissionsCoeficientA"
        Me.txt_CMCoalEmissionsCoeficientA.Size = New System.Drawing.Size(88, 20)
        Me.txt_CMCoalEmissionsCoeficientA.TabIndex = 25
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(205, 170)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(14, 13)
        Me.Label66.TabIndex = 24
        Me.Label66.Text = "c"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(108, 170)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(14, 13)
        Me.Label65.TabIndex = 23
        Me.Label65.Text = "b"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(14, 170)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(14, 13)
        Me.Label64.TabIndex = 22
        Me.Label64.Text = "a"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(205, 100)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(14, 13)
        Me.Label63.TabIndex = 21
        Me.Label63.Text = "c"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(108, 100)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(14, 13)
        Me.Label62.TabIndex = 20
        Me.Label62.Text = "b"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(14, 100)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(14, 13)
        Me.Label61.TabIndex = 19
        Me.Label61.Text = "a"
        '
        'btn_CMCoefficientsSave
        '
        Me.btn_CMCoefficientsSave.Location = New System.Drawing.Point(621, 205)
        Me.btn_CMCoefficientsSave.Name = "btn_CMCoefficientsSave"
        Me.btn_CMCoefficientsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMCoefficientsSave.TabIndex = 18
        Me.btn_CMCoefficientsSave.Text = "Save"
        Me.btn_CMCoefficientsSave.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(14, 151)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(98, 13)
        Me.Label60.TabIndex = 17
        Me.Label60.Text = "Fuel - Gas Units"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(14, 81)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(101, 13)
        Me.Label59.TabIndex = 16
        Me.Label59.Text = "Fuel - Coal Units"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(29, 32)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(154, 34)
        Me.PictureBox3.TabIndex = 15
        Me.PictureBox3.TabStop = False
        '
        'txt_CMGasFuelCoeficientB
        '
        Me.txt_CMGasFuelCoeficientB.Location = New System.Drawing.Point(111, 186)
        Me.txt_CMGasFuelCoeficientB.Name = "txt_CMGasFuelCoeficientB"
        Me.txt_CMGasFuelCoeficientB.Size = New System.Drawing.Size(88, 20)
        Me.txt_CMGasFuelCoeficientB.TabIndex = 14
        '
        'txt_CMGasFuelCoeficientC
        '
        Me.txt_CMGasFuelCoeficientC.Location = New System.Drawing.Point(205, 186)
        Me.txt_CMGasFuelCoeficientC.Name = "txt_CMGasFuelCoeficientC"
        Me.txt_CMGasFuelCoeficientC.Size = New System.Drawing.Size(88, 20)
        Me.txt_CMGasFuelCoeficientC.TabIndex = 13
        '
        'txt_CMGasFuelCoeficientA
        '
        Me.txt_CMGasFuelCoeficientA.Location = New System.Drawing.Point(17, 186)
        Me.txt_CMGasFuelCoeficientA.Name = "txt_CMGasFuelCoeficientA"
        Me.txt_CMGasFuelCoeficientA.Size = New System.Drawing.Size(88, 20)
        Me.txt_CMGasFuelCoeficientA.TabIndex = 12
        '
        'txt_CMCoalFuelCoeficientB
        '
        Me.txt_CMCoalFuelCoeficientB.Location = New System.Drawing.Point(111, 116)
        Me.txt_CMCoalFuelCoeficientB.Name = "txt_CMCoalFuelCoeficientB"
        Me.txt_CMCoalFuelCoeficientB.Size = New System.Drawing.Size(88, 20)
        Me.txt_CMCoalFuelCoeficientB.TabIndex = 11
        '
        'txt_CMCoalFuelCoeficientC
        '
        Me.txt_CMCoalFuelCoeficientC.Location = New System.Drawing.Point(205, 116)
        Me.txt_CMCoalFuelCoeficientC.Name = "txt_CMCoalFuelCoeficientC"
        Me.txt_CMCoalFuelCoeficientC.Size = New System.Drawing.Size(88, 20)
        Me.txt_CMCoalFuelCoeficientC.TabIndex = 10
        '
        'txt_CMCoalFuelCoeficientA
        '
        Me.txt_CMCoalFuelCoeficientA.Location = New System.Drawing.Point(17, 116)
        Me.txt_CMCoalFuelCoeficientA.Name = "txt_CMCoalFuelCoeficientA"
        Me.txt_CMCoalFuelCoeficientA.Size = New System.Drawing.Size(88, 20)
        Me.txt_CMCoalFuelCoeficientA.TabIndex = 9
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(3, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(273, 13)
        Me.Label58.TabIndex = 8
        Me.Label58.Text = "Thermal units fuel and CO2 curves coefficients"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(719, 35)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(404, 241)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.Controls.Add(Me.TabControl2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1141, 648)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Renewable Units"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(3, 3)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1135, 642)
        Me.TabControl2.TabIndex = 17
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Transparent
        Me.TabPage6.Controls.Add(Me.Panel10)
        Me.TabPage6.Controls.Add(Me.Panel4)
        Me.TabPage6.Controls.Add(Me.Panel6)
        Me.TabPage6.Controls.Add(Me.Panel7)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1127, 616)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.Text = "Investment/ O&M Costs"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.LightGray
        Me.Panel10.Controls.Add(Me.Label48)
        Me.Panel10.Controls.Add(Me.btn_CMEWindVOMCostsSave)
        Me.Panel10.Controls.Add(Me.btn_CMEWindVOMCostsClear)
        Me.Panel10.Controls.Add(Me.btn_CMEPumpingVOMCostsSave)
        Me.Panel10.Controls.Add(Me.btn_CMEPumpingVOMCostsClear)
        Me.Panel10.Controls.Add(Me.btn_CMERunofriverVOMCostsSave)
        Me.Panel10.Controls.Add(Me.btn_CMERunofriverVOMCostsClear)
        Me.Panel10.Controls.Add(Me.btn_CMEHydroVOMCostsSave)
        Me.Panel10.Controls.Add(Me.btn_CMEHydroVOMCostsClear)
        Me.Panel10.Controls.Add(Me.dgv_CMERunofriverVOMCosts)
        Me.Panel10.Controls.Add(Me.Label49)
        Me.Panel10.Controls.Add(Me.Label50)
        Me.Panel10.Controls.Add(Me.dgv_CMEPumpingVOMCosts)
        Me.Panel10.Controls.Add(Me.dgv_CMELargeHydroVOMCosts)
        Me.Panel10.Controls.Add(Me.dgv_CMEWindVOMCosts)
        Me.Panel10.Controls.Add(Me.Label51)
        Me.Panel10.Controls.Add(Me.Label52)
        Me.Panel10.Location = New System.Drawing.Point(586, 310)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(525, 298)
        Me.Panel10.TabIndex = 17
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(6, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(266, 13)
        Me.Label48.TabIndex = 22
        Me.Label48.Text = "Existent Renewable Units Variable O&&M costs"
        '
        'btn_CMEWindVOMCostsSave
        '
        Me.btn_CMEWindVOMCostsSave.Location = New System.Drawing.Point(360, 272)
        Me.btn_CMEWindVOMCostsSave.Name = "btn_CMEWindVOMCostsSave"
        Me.btn_CMEWindVOMCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMEWindVOMCostsSave.TabIndex = 21
        Me.btn_CMEWindVOMCostsSave.Text = "Save"
        Me.btn_CMEWindVOMCostsSave.UseVisualStyleBackColor = True
        '
        'btn_CMEWindVOMCostsClear
        '
        Me.btn_CMEWindVOMCostsClear.Location = New System.Drawing.Point(441, 272)
        Me.btn_CMEWindVOMCostsClear.Name = "btn_CMEWindVOMCostsClear"
        Me.btn_CMEWindVOMCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMEWindVOMCostsClear.TabIndex = 20
        Me.btn_CMEWindVOMCostsClear.Text = "Clear"
        Me.btn_CMEWindVOMCostsClear.UseVisualStyleBackColor = True
        '
        'btn_CMEPumpingVOMCostsSave
        '
        Me.btn_CMEPumpingVOMCostsSave.Location = New System.Drawing.Point(97, 257)
        Me.btn_CMEPumpingVOMCostsSave.Name = "btn_CMEPumpingVOMCostsSave"
        Me.btn_CMEPumpingVOMCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMEPumpingVOMCostsSave.TabIndex = 19
        Me.btn_CMEPumpingVOMCostsSave.Text = "Save"
        Me.btn_CMEPumpingVOMCostsSave.UseVisualStyleBackColor = True
        '
        'btn_CMEPumpingVOMCostsClear
        '
        Me.btn_CMEPumpingVOMCostsClear.Location = New System.Drawing.Point(178, 257)
        Me.btn_CMEPumpingVOMCostsClear.Name = "btn_CMEPumpingVOMCostsClear"
        Me.btn_CMEPumpingVOMCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMEPumpingVOMCostsClear.TabIndex = 18
        Me.btn_CMEPumpingVOMCostsClear.Text = "Clear"
        Me.btn_CMEPumpingVOMCostsClear.UseVisualStyleBackColor = True
        '
        'btn_CMERunofriverVOMCostsSave
        '
        Me.btn_CMERunofriverVOMCostsSave.Location = New System.Drawing.Point(360, 125)
        Me.btn_CMERunofriverVOMCostsSave.Name = "btn_CMERunofriverVOMCostsSave"
        Me.btn_CMERunofriverVOMCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMERunofriverVOMCostsSave.TabIndex = 17
        Me.btn_CMERunofriverVOMCostsSave.Text = "Save"
        Me.btn_CMERunofriverVOMCostsSave.UseVisualStyleBackColor = True
        '
        'btn_CMERunofriverVOMCostsClear
        '
        Me.btn_CMERunofriverVOMCostsClear.Location = New System.Drawing.Point(441, 125)
        Me.btn_CMERunofriverVOMCostsClear.Name = "btn_CMERunofriverVOMCostsClear"
        Me.btn_CMERunofriverVOMCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMERunofriverVOMCostsClear.TabIndex = 16
        Me.btn_CMERunofriverVOMCostsClear.Text = "Clear"
        Me.btn_CMERunofriverVOMCostsClear.UseVisualStyleBackColor = True
        '
        'btn_CMEHydroVOMCostsSave
        '
        Me.btn_CMEHydroVOMCostsSave.Location = New System.Drawing.Point(97, 125)
        Me.btn_CMEHydroVOMCostsSave.Name = "btn_CMEHydroVOMCostsSave"
        Me.btn_CMEHydroVOMCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMEHydroVOMCostsSave.TabIndex = 15
        Me.btn_CMEHydroVOMCostsSave.Text = "Save"
        Me.btn_CMEHydroVOMCostsSave.UseVisualStyleBackColor = True
        '
        'btn_CMEHydroVOMCostsClear
        '
        Me.btn_CMEHydroVOMCostsClear.Location = New System.Drawing.Point(178, 125)
        Me.btn_CMEHydroVOMCostsClear.Name = "btn_CMEHydroVOMCostsClear"
        Me.btn_CMEHydroVOMCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMEHydroVOMCostsClear.TabIndex = 14
        Me.btn_CMEHydroVOMCostsClear.Text = "Clear"
        Me.btn_CMEHydroVOMCostsClear.UseVisualStyleBackColor = True
        '
        'dgv_CMERunofriverVOMCosts
        '
        Me.dgv_CMERunofriverVOMCosts.AllowUserToAddRows = False
        Me.dgv_CMERunofriverVOMCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMERunofriverVOMCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49})
        Me.dgv_CMERunofriverVOMCosts.Location = New System.Drawing.Point(272, 42)
        Me.dgv_CMERunofriverVOMCosts.Name = "dgv_CMERunofriverVOMCosts"
        Me.dgv_CMERunofriverVOMCosts.RowHeadersVisible = False
        Me.dgv_CMERunofriverVOMCosts.Size = New System.Drawing.Size(244, 77)
        Me.dgv_CMERunofriverVOMCosts.TabIndex = 7
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.Width = 120
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.Width = 120
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(6, 158)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(124, 13)
        Me.Label49.TabIndex = 11
        Me.Label49.Text = "Pumping power units"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(269, 158)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(105, 13)
        Me.Label50.TabIndex = 13
        Me.Label50.Text = "Wind power units"
        '
        'dgv_CMEPumpingVOMCosts
        '
        Me.dgv_CMEPumpingVOMCosts.AllowUserToAddRows = False
        Me.dgv_CMEPumpingVOMCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMEPumpingVOMCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51})
        Me.dgv_CMEPumpingVOMCosts.Location = New System.Drawing.Point(9, 174)
        Me.dgv_CMEPumpingVOMCosts.Name = "dgv_CMEPumpingVOMCosts"
        Me.dgv_CMEPumpingVOMCosts.RowHeadersVisible = False
        Me.dgv_CMEPumpingVOMCosts.Size = New System.Drawing.Size(244, 77)
        Me.dgv_CMEPumpingVOMCosts.TabIndex = 10
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.Width = 120
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.Width = 120
        '
        'dgv_CMELargeHydroVOMCosts
        '
        Me.dgv_CMELargeHydroVOMCosts.AllowUserToAddRows = False
        Me.dgv_CMELargeHydroVOMCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMELargeHydroVOMCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53})
        Me.dgv_CMELargeHydroVOMCosts.Location = New System.Drawing.Point(9, 42)
        Me.dgv_CMELargeHydroVOMCosts.Name = "dgv_CMELargeHydroVOMCosts"
        Me.dgv_CMELargeHydroVOMCosts.RowHeadersVisible = False
        Me.dgv_CMELargeHydroVOMCosts.Size = New System.Drawing.Size(244, 77)
        Me.dgv_CMELargeHydroVOMCosts.TabIndex = 6
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.Width = 120
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.Width = 120
        '
        'dgv_CMEWindVOMCosts
        '
        Me.dgv_CMEWindVOMCosts.AllowUserToAddRows = False
        Me.dgv_CMEWindVOMCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMEWindVOMCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55})
        Me.dgv_CMEWindVOMCosts.Location = New System.Drawing.Point(272, 174)
        Me.dgv_CMEWindVOMCosts.Name = "dgv_CMEWindVOMCosts"
        Me.dgv_CMEWindVOMCosts.RowHeadersVisible = False
        Me.dgv_CMEWindVOMCosts.Size = New System.Drawing.Size(244, 95)
        Me.dgv_CMEWindVOMCosts.TabIndex = 12
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.Width = 120
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.Width = 120
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(6, 26)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(139, 13)
        Me.Label51.TabIndex = 8
        Me.Label51.Text = "Large hydropower units"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(269, 26)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(143, 13)
        Me.Label52.TabIndex = 9
        Me.Label52.Text = "Run-of-river power units"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.LightGray
        Me.Panel4.Controls.Add(Me.Label28)
        Me.Panel4.Controls.Add(Me.btn_CMNWindInvestmentCostsSave)
        Me.Panel4.Controls.Add(Me.btn_CMNWindInvestmentCostsClear)
        Me.Panel4.Controls.Add(Me.btn_CMNPumpingInvestmentCostsSave)
        Me.Panel4.Controls.Add(Me.btn_CMNPumpingInvestmentCostsClear)
        Me.Panel4.Controls.Add(Me.btn_CMNRunofriverInvestmentCostsSave)
        Me.Panel4.Controls.Add(Me.btn_CMNRunofriverInvestmentCostsClear)
        Me.Panel4.Controls.Add(Me.btn_CMNHydroInvestmentCostsSave)
        Me.Panel4.Controls.Add(Me.btn_CMNHydroInvestmentCostsClear)
        Me.Panel4.Controls.Add(Me.dgv_CMNRunofriverInvestmentCosts)
        Me.Panel4.Controls.Add(Me.Label25)
        Me.Panel4.Controls.Add(Me.Label26)
        Me.Panel4.Controls.Add(Me.dgv_CMNPumpingInvestmentCosts)
        Me.Panel4.Controls.Add(Me.dgv_CMNLargeHydroInvestmentCosts)
        Me.Panel4.Controls.Add(Me.dgv_CMNWindInvestmentCosts)
        Me.Panel4.Controls.Add(Me.Label24)
        Me.Panel4.Controls.Add(Me.Label23)
        Me.Panel4.Location = New System.Drawing.Point(21, 6)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(525, 298)
        Me.Panel4.TabIndex = 14
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(6, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(232, 13)
        Me.Label28.TabIndex = 22
        Me.Label28.Text = "New Renewable Units Investment costs"
        '
        'btn_CMNWindInvestmentCostsSave
        '
        Me.btn_CMNWindInvestmentCostsSave.Location = New System.Drawing.Point(360, 273)
        Me.btn_CMNWindInvestmentCostsSave.Name = "btn_CMNWindInvestmentCostsSave"
        Me.btn_CMNWindInvestmentCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNWindInvestmentCostsSave.TabIndex = 21
        Me.btn_CMNWindInvestmentCostsSave.Text = "Save"
        Me.btn_CMNWindInvestmentCostsSave.UseVisualStyleBackColor = True
        '
        'btn_CMNWindInvestmentCostsClear
        '
        Me.btn_CMNWindInvestmentCostsClear.Location = New System.Drawing.Point(441, 273)
        Me.btn_CMNWindInvestmentCostsClear.Name = "btn_CMNWindInvestmentCostsClear"
        Me.btn_CMNWindInvestmentCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNWindInvestmentCostsClear.TabIndex = 20
        Me.btn_CMNWindInvestmentCostsClear.Text = "Clear"
        Me.btn_CMNWindInvestmentCostsClear.UseVisualStyleBackColor = True
        '
        'btn_CMNPumpingInvestmentCostsSave
        '
        Me.btn_CMNPumpingInvestmentCostsSave.Location = New System.Drawing.Point(97, 257)
        Me.btn_CMNPumpingInvestmentCostsSave.Name = "btn_CMNPumpingInvestmentCostsSave"
        Me.btn_CMNPumpingInvestmentCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNPumpingInvestmentCostsSave.TabIndex = 19
        Me.btn_CMNPumpingInvestmentCostsSave.Text = "Save"
        Me.btn_CMNPumpingInvestmentCostsSave.UseVisualStyleBackColor = True
        '
        'btn_CMNPumpingInvestmentCostsClear
        '
        Me.btn_CMNPumpingInvestmentCostsClear.Location = New System.Drawing.Point(178, 257)
        Me.btn_CMNPumpingInvestmentCostsClear.Name = "btn_CMNPumpingInvestmentCostsClear"
        Me.btn_CMNPumpingInvestmentCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNPumpingInvestmentCostsClear.TabIndex = 18
        Me.btn_CMNPumpingInvestmentCostsClear.Text = "Clear"
        Me.btn_CMNPumpingInvestmentCostsClear.UseVisualStyleBackColor = True
        '
        'btn_CMNRunofriverInvestmentCostsSave
        '
        Me.btn_CMNRunofriverInvestmentCostsSave.Location = New System.Drawing.Point(360, 125)
        Me.btn_CMNRunofriverInvestmentCostsSave.Name = "btn_CMNRunofriverInvestmentCostsSave"
        Me.btn_CMNRunofriverInvestmentCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNRunofriverInvestmentCostsSave.TabIndex = 17
        Me.btn_CMNRunofriverInvestmentCostsSave.Text = "Save"
        Me.btn_CMNRunofriverInvestmentCostsSave.UseVisualStyleBackColor = True
        '
        'btn_CMNRunofriverInvestmentCostsClear
        '
        Me.btn_CMNRunofriverInvestmentCostsClear.Location = New System.Drawing.Point(441, 125)
        Me.btn_CMNRunofriverInvestmentCostsClear.Name = "btn_CMNRunofriverInvestmentCostsClear"
        Me.btn_CMNRunofriverInvestmentCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNRunofriverInvestmentCostsClear.TabIndex = 16
        Me.btn_CMNRunofriverInvestmentCostsClear.Text = "Clear"
        Me.btn_CMNRunofriverInvestmentCostsClear.UseVisualStyleBackColor = True
        '
        'btn_CMNHydroInvestmentCostsSave
        '
        Me.btn_CMNHydroInvestmentCostsSave.Location = New System.Drawing.Point(97, 125)
        Me.btn_CMNHydroInvestmentCostsSave.Name = "btn_CMNHydroInvestmentCostsSave"
        Me.btn_CMNHydroInvestmentCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNHydroInvestmentCostsSave.TabIndex = 15
        Me.btn_CMNHydroInvestmentCostsSave.Text = "Save"
        Me.btn_CMNHydroInvestmentCostsSave.UseVisualStyleBackColor = True
        '
        'btn_CMNHydroInvestmentCostsClear
        '
        Me.btn_CMNHydroInvestmentCostsClear.Location = New System.Drawing.Point(178, 125)
        Me.btn_CMNHydroInvestmentCostsClear.Name = "btn_CMNHydroInvestmentCostsClear"
        Me.btn_CMNHydroInvestmentCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNHydroInvestmentCostsClear.TabIndex = 14
        Me.btn_CMNHydroInvestmentCostsClear.Text = "Clear"
        Me.btn_CMNHydroInvestmentCostsClear.UseVisualStyleBackColor = True
        '
        'dgv_CMNRunofriverInvestmentCosts
        '
        Me.dgv_CMNRunofriverInvestmentCosts.AllowUserToAddRows = False
        Me.dgv_CMNRunofriverInvestmentCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNRunofriverInvestmentCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.dgv_CMNRunofriverInvestmentCosts.Location = New System.Drawing.Point(272, 42)
        Me.dgv_CMNRunofriverInvestmentCosts.Name = "dgv_CMNRunofriverInvestmentCosts"
        Me.dgv_CMNRunofriverInvestmentCosts.RowHeadersVisible = False
        Me.dgv_CMNRunofriverInvestmentCosts.Size = New System.Drawing.Size(244, 77)
        Me.dgv_CMNRunofriverInvestmentCosts.TabIndex = 7
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 120
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 120
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(6, 158)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(124, 13)
        Me.Label25.TabIndex = 11
        Me.Label25.Text = "Pumping power units"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(269, 158)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(105, 13)
        Me.Label26.TabIndex = 13
        Me.Label26.Text = "Wind power units"
        '
        'dgv_CMNPumpingInvestmentCosts
        '
        Me.dgv_CMNPumpingInvestmentCosts.AllowUserToAddRows = False
        Me.dgv_CMNPumpingInvestmentCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNPumpingInvestmentCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17})
        Me.dgv_CMNPumpingInvestmentCosts.Location = New System.Drawing.Point(9, 174)
        Me.dgv_CMNPumpingInvestmentCosts.Name = "dgv_CMNPumpingInvestmentCosts"
        Me.dgv_CMNPumpingInvestmentCosts.RowHeadersVisible = False
        Me.dgv_CMNPumpingInvestmentCosts.Size = New System.Drawing.Size(244, 77)
        Me.dgv_CMNPumpingInvestmentCosts.TabIndex = 10
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 120
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 120
        '
        'dgv_CMNLargeHydroInvestmentCosts
        '
        Me.dgv_CMNLargeHydroInvestmentCosts.AllowUserToAddRows = False
        Me.dgv_CMNLargeHydroInvestmentCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNLargeHydroInvestmentCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.dgv_CMNLargeHydroInvestmentCosts.Location = New System.Drawing.Point(9, 42)
        Me.dgv_CMNLargeHydroInvestmentCosts.Name = "dgv_CMNLargeHydroInvestmentCosts"
        Me.dgv_CMNLargeHydroInvestmentCosts.RowHeadersVisible = False
        Me.dgv_CMNLargeHydroInvestmentCosts.Size = New System.Drawing.Size(244, 77)
        Me.dgv_CMNLargeHydroInvestmentCosts.TabIndex = 6
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 120
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 120
        '
        'dgv_CMNWindInvestmentCosts
        '
        Me.dgv_CMNWindInvestmentCosts.AllowUserToAddRows = False
        Me.dgv_CMNWindInvestmentCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNWindInvestmentCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        Me.dgv_CMNWindInvestmentCosts.Location = New System.Drawing.Point(272, 174)
        Me.dgv_CMNWindInvestmentCosts.Name = "dgv_CMNWindInvestmentCosts"
        Me.dgv_CMNWindInvestmentCosts.RowHeadersVisible = False
        Me.dgv_CMNWindInvestmentCosts.Size = New System.Drawing.Size(244, 95)
        Me.dgv_CMNWindInvestmentCosts.TabIndex = 12
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 120
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 120
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(6, 26)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(139, 13)
        Me.Label24.TabIndex = 8
        Me.Label24.Text = "Large hydropower units"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(269, 26)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(143, 13)
        Me.Label23.TabIndex = 9
        Me.Label23.Text = "Run-of-river power units"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.LightGray
        Me.Panel6.Controls.Add(Me.Label32)
        Me.Panel6.Controls.Add(Me.btn_CMNWindFOMCostsSave)
        Me.Panel6.Controls.Add(Me.btn_CMNWindFOMCostsClear)
        Me.Panel6.Controls.Add(Me.btn_CMNPumpingFOMCostsSave)
        Me.Panel6.Controls.Add(Me.btn_CMNPumpingFOMCostsClear)
        Me.Panel6.Controls.Add(Me.btn_CMNRunofriverFOMCostsSave)
        Me.Panel6.Controls.Add(Me.btn_CMNRunofriverFOMCostsClear)
        Me.Panel6.Controls.Add(Me.btn_CMNHydroFOMCostsSave)
        Me.Panel6.Controls.Add(Me.btn_CMNHydroFOMCostsClear)
        Me.Panel6.Controls.Add(Me.dgv_CMNRunofriverFOMCosts)
        Me.Panel6.Controls.Add(Me.Label33)
        Me.Panel6.Controls.Add(Me.Label34)
        Me.Panel6.Controls.Add(Me.dgv_CMNPumpingFOMCosts)
        Me.Panel6.Controls.Add(Me.dgv_CMNLargeHydroFOMCosts)
        Me.Panel6.Controls.Add(Me.dgv_CMNWindFOMCosts)
        Me.Panel6.Controls.Add(Me.Label35)
        Me.Panel6.Controls.Add(Me.Label36)
        Me.Panel6.Location = New System.Drawing.Point(21, 310)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(525, 298)
        Me.Panel6.TabIndex = 15
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(6, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(230, 13)
        Me.Label32.TabIndex = 22
        Me.Label32.Text = "New Renewable Units Fixed O&&M costs"
        '
        'btn_CMNWindFOMCostsSave
        '
        Me.btn_CMNWindFOMCostsSave.Location = New System.Drawing.Point(360, 272)
        Me.btn_CMNWindFOMCostsSave.Name = "btn_CMNWindFOMCostsSave"
        Me.btn_CMNWindFOMCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNWindFOMCostsSave.TabIndex = 21
        Me.btn_CMNWindFOMCostsSave.Text = "Save"
        Me.btn_CMNWindFOMCostsSave.UseVisualStyleBackColor = True
        '
        'btn_CMNWindFOMCostsClear
        '
        Me.btn_CMNWindFOMCostsClear.Location = New System.Drawing.Point(441, 272)
        Me.btn_CMNWindFOMCostsClear.Name = "btn_CMNWindFOMCostsClear"
        Me.btn_CMNWindFOMCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNWindFOMCostsClear.TabIndex = 20
        Me.btn_CMNWindFOMCostsClear.Text = "Clear"
        Me.btn_CMNWindFOMCostsClear.UseVisualStyleBackColor = True
        '
        'btn_CMNPumpingFOMCostsSave
        '
        Me.btn_CMNPumpingFOMCostsSave.Location = New System.Drawing.Point(97, 257)
        Me.btn_CMNPumpingFOMCostsSave.Name = "btn_CMNPumpingFOMCostsSave"
        Me.btn_CMNPumpingFOMCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNPumpingFOMCostsSave.TabIndex = 19
        Me.btn_CMNPumpingFOMCostsSave.Text = "Save"
        Me.btn_CMNPumpingFOMCostsSave.UseVisualStyleBackColor = True
        '
        'btn_CMNPumpingFOMCostsClear
        '
        Me.btn_CMNPumpingFOMCostsClear.Location = New System.Drawing.Point(178, 257)
        Me.btn_CMNPumpingFOMCostsClear.Name = "btn_CMNPumpingFOMCostsClear"
        Me.btn_CMNPumpingFOMCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNPumpingFOMCostsClear.TabIndex = 18
        Me.btn_CMNPumpingFOMCostsClear.Text = "Clear"
        Me.btn_CMNPumpingFOMCostsClear.UseVisualStyleBackColor = True
        '
        'btn_CMNRunofriverFOMCostsSave
        '
        Me.btn_CMNRunofriverFOMCostsSave.Location = New System.Drawing.Point(360, 125)
        Me.btn_CMNRunofriverFOMCostsSave.Name = "btn_CMNRunofriverFOMCostsSave"
        Me.btn_CMNRunofriverFOMCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNRunofriverFOMCostsSave.TabIndex = 17
        Me.btn_CMNRunofriverFOMCostsSave.Text = "Save"
        Me.btn_CMNRunofriverFOMCostsSave.UseVisualStyleBackColor = True
        '
        'btn_CMNRunofriverFOMCostsClear
        '
        Me.btn_CMNRunofriverFOMCostsClear.Location = New System.Drawing.Point(441, 125)
        Me.btn_CMNRunofriverFOMCostsClear.Name = "btn_CMNRunofriverFOMCostsClear"
        Me.btn_CMNRunofriverFOMCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNRunofriverFOMCostsClear.TabIndex = 16
        Me.btn_CMNRunofriverFOMCostsClear.Text = "Clear"
        Me.btn_CMNRunofriverFOMCostsClear.UseVisualStyleBackColor = True
        '
        'btn_CMNHydroFOMCostsSave
        '
        Me.btn_CMNHydroFOMCostsSave.Location = New System.Drawing.Point(97, 125)
        Me.btn_CMNHydroFOMCostsSave.Name = "btn_CMNHydroFOMCostsSave"
        Me.btn_CMNHydroFOMCostsSave.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNHydroFOMCostsSave.TabIndex = 15
        Me.btn_CMNHydroFOMCostsSave.Text = "Save"
        Me.btn_CMNHydroFOMCostsSave.UseVisualStyleBackColor = True
        '
        'btn_CMNHydroFOMCostsClear
        '
        Me.btn_CMNHydroFOMCostsClear.Location = New System.Drawing.Point(178, 125)
        Me.btn_CMNHydroFOMCostsClear.Name = "btn_CMNHydroFOMCostsClear"
        Me.btn_CMNHydroFOMCostsClear.Size = New System.Drawing.Size(75, 23)
        Me.btn_CMNHydroFOMCostsClear.TabIndex = 14
        Me.btn_CMNHydroFOMCostsClear.Text = "Clear"
        Me.btn_CMNHydroFOMCostsClear.UseVisualStyleBackColor = True
        '
        'dgv_CMNRunofriverFOMCosts
        '
        Me.dgv_CMNRunofriverFOMCosts.AllowUserToAddRows = False
        Me.dgv_CMNRunofriverFOMCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNRunofriverFOMCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.dgv_CMNRunofriverFOMCosts.Location = New System.Drawing.Point(272, 42)
        Me.dgv_CMNRunofriverFOMCosts.Name = "dgv_CMNRunofriverFOMCosts"
        Me.dgv_CMNRunofriverFOMCosts.RowHeadersVisible = False
        Me.dgv_CMNRunofriverFOMCosts.Size = New System.Drawing.Size(244, 77)
        Me.dgv_CMNRunofriverFOMCosts.TabIndex = 7
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 120
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 120
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(6, 158)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(124, 13)
        Me.Label33.TabIndex = 11
        Me.Label33.Text = "Pumping power units"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(269, 158)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(105, 13)
        Me.Label34.TabIndex = 13
        Me.Label34.Text = "Wind power units"
        '
        'dgv_CMNPumpingFOMCosts
        '
        Me.dgv_CMNPumpingFOMCosts.AllowUserToAddRows = False
        Me.dgv_CMNPumpingFOMCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNPumpingFOMCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27})
        Me.dgv_CMNPumpingFOMCosts.Location = New System.Drawing.Point(9, 174)
        Me.dgv_CMNPumpingFOMCosts.Name = "dgv_CMNPumpingFOMCosts"
        Me.dgv_CMNPumpingFOMCosts.RowHeadersVisible = False
        Me.dgv_CMNPumpingFOMCosts.Size = New System.Drawing.Size(244, 77)
        Me.dgv_CMNPumpingFOMCosts.TabIndex = 10
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 120
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "Cost"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 120
        '
        'dgv_CMNLargeHydroFOMCosts
        '
        Me.dgv_CMNLargeHydroFOMCosts.AllowUserToAddRows = False
        Me.dgv_CMNLargeHydroFOMCosts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_CMNLargeHydroFOMCosts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29})
    End Sub
End Class
