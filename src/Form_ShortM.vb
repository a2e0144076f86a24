' Sets up the form's controls when it loads: the thermal units grid is cleared, the simplified
' model and the default fuel and emissions options are selected, and some panels are disabled or
' hidden. It also limits the up and down time selectors to 0 through 10, fixes the renewable
' source labels, offers 24 or 168 as horizons and locks each input grid's first column.
Partial Public Class Form_ShortM
    Inherits System.Windows.Forms.Form

    Private Sub Form_ShortM_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The thermal units grid starts with no rows on each load.
        dgv_TotalThermalUnits.Rows.Clear()

        'A condição começa com o rb do modelo simplificado a verde
        rb_SimplifiedModel.Checked = True
        'A condição de emissões começa desligada
        txt_SMEmissionsChoice.Enabled = False

        ' Panel1 starts disabled and Panel8 hidden, while Panel6 is made visible at the end.
        Panel1.Enabled = False

        Panel8.Visible = False


        ' All four selectors get the range 0 to 10, but only the coal minimum down time is made
        ' read-only.
        NumericMinDownTimeCoal.Maximum = 10
        NumericMinDownTimeCoal.Minimum = 0
        NumericMinDownTimeGas.Maximum = 10
        NumericMinDownTimeGas.Minimum = 0
        NumericMinUpTimeCoal.Maximum = 10
        NumericMinUpTimeCoal.Minimum = 0
        NumericMinUpTimeGas.Maximum = 10
        NumericMinUpTimeGas.Minimum = 0
        NumericMinDownTimeCoal.ReadOnly = True

        txt_Wind.Text = "wind"
        txt_Wind.ReadOnly = True

        txt_dam.Text = "dams"
        txt_dam.ReadOnly = True


        txt_runofriver.Text = "run-of-river"
        txt_runofriver.ReadOnly = True


        txt_Pumping.Text = "pumping"
        txt_Pumping.ReadOnly = True


        ' DropDownList stops typed input, so only 24 or 168 can be chosen, and no item is selected
        ' here.
        Combo_Horizontime.MaxDropDownItems = 2
        Combo_Horizontime.DropDownStyle = ComboBoxStyle.DropDownList
        Combo_Horizontime.Items.Add("24")
        Combo_Horizontime.Items.Add("168")


        'ativa leitura unica
        dgv_SMGasUnitsCapacity.Columns(0).ReadOnly = True
        dgv_SMCoalUnitsCapacity.Columns(0).ReadOnly = True
        dgv_SMInflows.Columns(0).ReadOnly = True
        dgv_SMWindAvailability.Columns(0).ReadOnly = True
        dgv_SMHydroAvailability.Columns(0).ReadOnly = True
        dgv_SMDemand.Columns(0).ReadOnly = True
        dgv_SMSRP.Columns(0).ReadOnly = True
        dgv_SMFuelCosts.Columns(0).ReadOnly = True
        dgv_SMThermalVariableCosts.Columns(0).ReadOnly = True
        dgv_SMCO2Emissions.Columns(0).ReadOnly = True
        dgv_SMCoalHotStartup.Columns(0).ReadOnly = True
        dgv_SMCoalColdStartup.Columns(0).ReadOnly = True
        dgv_SMCoalShutdown.Columns(0).ReadOnly = True
        dgv_SMGasHotStartup.Columns(0).ReadOnly = True
        dgv_SMGasColdStartup.Columns(0).ReadOnly = True
        dgv_SMGasShutdown.Columns(0).ReadOnly = True

        rbtn_SMFuelOriginalConsiderations.Checked = True
        rbtn_SMEmissionsOriginalConsiderations.Checked = True

        Panel6.Visible = True

    End Sub


End Class
