Partial Class Form_CombinedModel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets any method take these controls' events through a Handles clause, so renaming
    ''' a field here means renaming it in every Handles clause that names it, or the build fails.
    ''' Being Friend, each control can also be reached by other code in the same assembly.
    ''' </summary>
    Friend WithEvents btn_CMNewUnitsSave As System.Windows.Forms.Button
    ''' <summary>
    ''' Assigning a new object to a WithEvents field moves its Handles handlers from the old object
    ''' to the new one. Setting the field to Nothing detaches them, so replacing one of these grids
    ''' at run time keeps its handlers only while the same field is used.
    ''' </summary>
    Friend WithEvents dgv_CMNWind As System.Windows.Forms.DataGridView
    Friend WithEvents dgv_CMNPumping As System.Windows.Forms.DataGridView
    Friend WithEvents dgv_CMNRunofriver As System.Windows.Forms.DataGridView
    Friend WithEvents dgv_CMNHydro As System.Windows.Forms.DataGridView
    Friend WithEvents dgv_CMNGas As System.Windows.Forms.DataGridView
    Friend WithEvents dgv_CMNCoal As System.Windows.Forms.DataGridView
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel_LMdate As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txt_CMSubset As System.Windows.Forms.TextBox
    Friend WithEvents btn_CombinedModelHorizonTime As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Combo_CMHorizonTime As System.Windows.Forms.ComboBox
    Friend WithEvents NumericCMHorizonEnd As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumericCMHorizonStart As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_CombinedModelHorizon As System.Windows.Forms.TextBox
    Friend WithEvents lbl_LMenddate As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_LMstartdate As System.Windows.Forms.Label
    Friend WithEvents lbl_LMdate As System.Windows.Forms.Label
    Friend WithEvents Tab_combinedmodel As System.Windows.Forms.TabControl
    Friend WithEvents btn_CMGamsRun As System.Windows.Forms.Button
    Friend WithEvents CM_GroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents rb_CMWindVariationCancel As System.Windows.Forms.RadioButton
    Friend WithEvents rb_CMOnshoreOffshore As System.Windows.Forms.RadioButton
    Friend WithEvents rb_CMOffshore As System.Windows.Forms.RadioButton
    Friend WithEvents rb_CMOnshore As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdb_CMEmissionsVariations As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_CMEmissionsVCancel As System.Windows.Forms.RadioButton
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents txt_CMEmissionsChoice As System.Windows.Forms.TextBox
    Friend WithEvents dgv_CMCorrYears As System.Windows.Forms.DataGridView
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents txt_CMMinPumpingReservelevel As System.Windows.Forms.TextBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents txt_CMMaxPumpingReservelevel As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btn_CMDemandImport As System.Windows.Forms.Button
    Friend WithEvents btn_CMSRPImport As System.Windows.Forms.Button
    ''' <summary>
    ''' These grid columns are WithEvents fields too, but columns raise fewer events than controls,
    ''' so most column behaviour comes from the owning grid's events.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn85 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
