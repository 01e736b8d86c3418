Partial Class FrmUnitEN
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuUnit As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabWCond As System.Windows.Forms.TabPage
    Friend WithEvents BtnWRet As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GrpTAb As System.Windows.Forms.GroupBox
    Friend WithEvents LBHava As System.Windows.Forms.CheckedListBox
    Friend WithEvents CmbxTAb As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RbtnSteel As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnAhan As System.Windows.Forms.RadioButton
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents BtnWCond As System.Windows.Forms.Button
    Friend WithEvents GrpAb As System.Windows.Forms.GroupBox
    Friend WithEvents AbDarya As System.Windows.Forms.RadioButton
    Friend WithEvents AbSakht As System.Windows.Forms.RadioButton
    Friend WithEvents AbRud As System.Windows.Forms.RadioButton
    Friend WithEvents AbShahr As System.Windows.Forms.RadioButton
    Friend WithEvents AbBorj As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GrpSard As System.Windows.Forms.GroupBox
    Friend WithEvents RbtnTah As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnWPain As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnWbala As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GrpComp As System.Windows.Forms.GroupBox
    Friend WithEvents CmbxWComp As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RbtnWBitz As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnWDWM As System.Windows.Forms.RadioButton
    Friend WithEvents TabCond As System.Windows.Forms.TabPage
    Friend WithEvents BtnCRet As System.Windows.Forms.Button
    Friend WithEvents RbtnH As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnS As System.Windows.Forms.RadioButton
    Friend WithEvents BtnCancel_Cond As System.Windows.Forms.Button
    Friend WithEvents BtnCond As System.Windows.Forms.Button
    Friend WithEvents GrpEnv_Cond As System.Windows.Forms.GroupBox
    Friend WithEvents RBtnGarm_Cond As System.Windows.Forms.RadioButton
    Friend WithEvents RBtnMid_Cond As System.Windows.Forms.RadioButton
    Friend WithEvents RBtnSard_Cond As System.Windows.Forms.RadioButton
    Friend WithEvents LblEnv_Cond As System.Windows.Forms.Label
    Friend WithEvents GrpSard_Cond As System.Windows.Forms.GroupBox
    Friend WithEvents RBtnPain As System.Windows.Forms.RadioButton
    Friend WithEvents RBtnBala As System.Windows.Forms.RadioButton
    Friend WithEvents LblApp_Cond As System.Windows.Forms.Label
    Friend WithEvents GrpComp_Cond As System.Windows.Forms.GroupBox
    Friend WithEvents CmbxCompMdl_Cond As System.Windows.Forms.ComboBox
    Friend WithEvents LblCompMdl_Cond As System.Windows.Forms.Label
    Friend WithEvents LblCompTyp_Cond As System.Windows.Forms.Label
    Friend WithEvents RbtnBitz_Cond As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnDWM_Cond As System.Windows.Forms.RadioButton
    Friend WithEvents TabEvap As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CmbxEvapNo_Evap As System.Windows.Forms.ComboBox


End Class
