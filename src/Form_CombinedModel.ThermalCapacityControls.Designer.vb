Partial Class Form_CombinedModel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers in the other part of this partial class attach with Handles
    ''' clauses, so renaming or removing any of these fields breaks those handlers at compile time.
    ''' </summary>
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents btn_CMNCoalVOMCostsSave As System.Windows.Forms.Button
    Friend WithEvents btn_CMNCoalVOMCostsClear As System.Windows.Forms.Button
    Friend WithEvents btn_CMNGasVOMCostsSave As System.Windows.Forms.Button
    Friend WithEvents btn_CMNGasVOMCostsClear As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend access lets any code in this assembly read or change the grids directly, so narrowing
    ''' it to Private can break callers outside this form.
    ''' </summary>
    Friend WithEvents dgv_CMNCoalVOMcosts As System.Windows.Forms.DataGridView
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents dgv_CMNGasVOMcosts As System.Windows.Forms.DataGridView
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents btn_CMGasModularCapacityC As System.Windows.Forms.Button
    Friend WithEvents btn_CMGasModularCapacitySave As System.Windows.Forms.Button
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents dgv_CMGasModularCapacity As System.Windows.Forms.DataGridView
    Friend WithEvents btn_CMCoalModularCapacityClear As System.Windows.Forms.Button
    Friend WithEvents btn_CMCoalModularCapacitySave As System.Windows.Forms.Button
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents dgv_CMCoalModularCapacity As System.Windows.Forms.DataGridView
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents btn_CMGasInstalledCapacityClear As System.Windows.Forms.Button
    Friend WithEvents btn_CMSaveInstalledCapacitySave As System.Windows.Forms.Button
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents dgv_CMGasInstalledCapacity As System.Windows.Forms.DataGridView
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents btn_CMCoalInstalledCapacityClear As System.Windows.Forms.Button
    Friend WithEvents btn_CMCoalInstalledCapacitySave As System.Windows.Forms.Button
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents dgv_CMCoalInstalledCapacity As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' With AutoCheck left at its default, checking one radio button unchecks the others in the
    ''' same parent, so these two must share a parent to act as one choice.
    ''' </summary>
    Friend WithEvents rbtn_CMOtherConsiderations As System.Windows.Forms.RadioButton
    Friend WithEvents rbtn_CMOriginalConsiderations As System.Windows.Forms.RadioButton
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents btn_CMNGasLifetimeSave As System.Windows.Forms.Button
    Friend WithEvents btn_CMNGasLifetimeClear As System.Windows.Forms.Button
    Friend WithEvents btn_CMNCoalLifetimeSave As System.Windows.Forms.Button
    Friend WithEvents btn_CMNCoalLifetimeClear As System.Windows.Forms.Button
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents dgv_CMNGasLifetime As System.Windows.Forms.DataGridView
    Friend WithEvents dgv_CMNCoalLifetime As System.Windows.Forms.DataGridView
    Friend WithEvents Label70 As System.Windows.Forms.Label
End Class
