Partial Class FrmUnitEN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUnitEN))
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuUnit = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabWCond = New System.Windows.Forms.TabPage()
        Me.BtnWRet = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GrpTAb = New System.Windows.Forms.GroupBox()
        Me.LBHava = New System.Windows.Forms.CheckedListBox()
        Me.CmbxTAb = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RbtnSteel = New System.Windows.Forms.RadioButton()
        Me.RbtnAhan = New System.Windows.Forms.RadioButton()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnWCond = New System.Windows.Forms.Button()
        Me.GrpAb = New System.Windows.Forms.GroupBox()
        Me.AbDarya = New System.Windows.Forms.RadioButton()
        Me.AbSakht = New System.Windows.Forms.RadioButton()
        Me.AbRud = New System.Windows.Forms.RadioButton()
        Me.AbShahr = New System.Windows.Forms.RadioButton()
        Me.AbBorj = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GrpSard = New System.Windows.Forms.GroupBox()
        Me.RbtnTah = New System.Windows.Forms.RadioButton()
        Me.RbtnWPain = New System.Windows.Forms.RadioButton()
        Me.RbtnWbala = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GrpComp = New System.Windows.Forms.GroupBox()
        Me.CmbxWComp = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RbtnWBitz = New System.Windows.Forms.RadioButton()
        Me.RbtnWDWM = New System.Windows.Forms.RadioButton()
        Me.TabCond = New System.Windows.Forms.TabPage()
        Me.BtnCRet = New System.Windows.Forms.Button()
        Me.RbtnH = New System.Windows.Forms.RadioButton()
        Me.RbtnS = New System.Windows.Forms.RadioButton()
        Me.BtnCancel_Cond = New System.Windows.Forms.Button()
        Me.BtnCond = New System.Windows.Forms.Button()
        Me.GrpEnv_Cond = New System.Windows.Forms.GroupBox()
        Me.RBtnGarm_Cond = New System.Windows.Forms.RadioButton()
        Me.RBtnMid_Cond = New System.Windows.Forms.RadioButton()
        Me.RBtnSard_Cond = New System.Windows.Forms.RadioButton()
        Me.LblEnv_Cond = New System.Windows.Forms.Label()
        Me.GrpSard_Cond = New System.Windows.Forms.GroupBox()
        Me.RbtnTahC = New System.Windows.Forms.RadioButton()
        Me.RBtnPain = New System.Windows.Forms.RadioButton()
        Me.RBtnBala = New System.Windows.Forms.RadioButton()
        Me.LblApp_Cond = New System.Windows.Forms.Label()
        Me.GrpComp_Cond = New System.Windows.Forms.GroupBox()
        Me.CmbxCompMdl_Cond = New System.Windows.Forms.ComboBox()
        Me.LblCompMdl_Cond = New System.Windows.Forms.Label()
        Me.LblCompTyp_Cond = New System.Windows.Forms.Label()
        Me.RbtnBitz_Cond = New System.Windows.Forms.RadioButton()
        Me.RbtnDWM_Cond = New System.Windows.Forms.RadioButton()
        Me.TabEvap = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CmbxEvapNo_Evap = New System.Windows.Forms.ComboBox()
        Me.BtnCancel_Evap = New System.Windows.Forms.Button()
        Me.LblEvapNo_Evap = New System.Windows.Forms.Label()
        Me.BtnEvap_Evap = New System.Windows.Forms.Button()
        Me.GrpEnv_Evap = New System.Windows.Forms.GroupBox()
        Me.RBtnGarm = New System.Windows.Forms.RadioButton()
        Me.RBtnMid = New System.Windows.Forms.RadioButton()
        Me.RBtnSard = New System.Windows.Forms.RadioButton()
        Me.LblEnv_Evap = New System.Windows.Forms.Label()
        Me.GrpSard_Evap = New System.Windows.Forms.GroupBox()
        Me.RBtnPish = New System.Windows.Forms.RadioButton()
        Me.Lbl4 = New System.Windows.Forms.Label()
        Me.RBtnMee = New System.Windows.Forms.RadioButton()
        Me.Lbl2 = New System.Windows.Forms.Label()
        Me.LbLApp_Evap = New System.Windows.Forms.Label()
        Me.Lbl1 = New System.Windows.Forms.Label()
        Me.RBtnFru = New System.Windows.Forms.RadioButton()
        Me.Lbl3 = New System.Windows.Forms.Label()
        Me.PicCadr = New System.Windows.Forms.PictureBox()
        Me.RBtnTun = New System.Windows.Forms.RadioButton()
        Me.RBtnDai = New System.Windows.Forms.RadioButton()
        Me.RBtnIce = New System.Windows.Forms.RadioButton()
        Me.GrpComp_Evap = New System.Windows.Forms.GroupBox()
        Me.CmbxCmpNo = New System.Windows.Forms.ComboBox()
        Me.LblCompNo = New System.Windows.Forms.Label()
        Me.CmbxCmpMdl_Evap = New System.Windows.Forms.ComboBox()
        Me.LblCompMdl_Evap = New System.Windows.Forms.Label()
        Me.RBtnBitzer_Evap = New System.Windows.Forms.RadioButton()
        Me.RBtnDWM_Evap = New System.Windows.Forms.RadioButton()
        Me.LblCompTyp_Evap = New System.Windows.Forms.Label()
        Me.Tab = New System.Windows.Forms.TabControl()
        Me.CmbxRef = New System.Windows.Forms.ComboBox()
        Me.LblRef = New System.Windows.Forms.Label()
        Me.MnuUnit.SuspendLayout()
        Me.TabWCond.SuspendLayout()
        Me.GrpTAb.SuspendLayout()
        Me.GrpAb.SuspendLayout()
        Me.GrpSard.SuspendLayout()
        Me.GrpComp.SuspendLayout()
        Me.TabCond.SuspendLayout()
        Me.GrpEnv_Cond.SuspendLayout()
        Me.GrpSard_Cond.SuspendLayout()
        Me.GrpComp_Cond.SuspendLayout()
        Me.TabEvap.SuspendLayout()
        Me.GrpEnv_Evap.SuspendLayout()
        Me.GrpSard_Evap.SuspendLayout()
        CType(Me.PicCadr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpComp_Evap.SuspendLayout()
        Me.Tab.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem5})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(36, 20)
        Me.ToolStripMenuItem1.Text = "File"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(171, 22)
        Me.ToolStripMenuItem2.Text = "Show Start Page"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(171, 22)
        Me.ToolStripMenuItem3.Text = "Client Information"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(171, 22)
        Me.ToolStripMenuItem5.Text = "Close"
        '
        'MnuUnit
        '
        Me.MnuUnit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MnuUnit.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem6})
        Me.MnuUnit.Location = New System.Drawing.Point(0, 0)
        Me.MnuUnit.Name = "MnuUnit"
        Me.MnuUnit.Size = New System.Drawing.Size(622, 24)
        Me.MnuUnit.TabIndex = 156
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripMenuItem8})
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(43, 20)
        Me.ToolStripMenuItem6.Text = "Help"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Enabled = False
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem7.Text = "Help"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripMenuItem8.Text = "About"
        '
        'TabWCond
        '
        Me.TabWCond.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabWCond.Controls.Add(Me.BtnWRet)
        Me.TabWCond.Controls.Add(Me.Label7)
        Me.TabWCond.Controls.Add(Me.GrpTAb)
        Me.TabWCond.Controls.Add(Me.RbtnSteel)
        Me.TabWCond.Controls.Add(Me.RbtnAhan)
        Me.TabWCond.Controls.Add(Me.BtnExit)
        Me.TabWCond.Controls.Add(Me.BtnWCond)
        Me.TabWCond.Controls.Add(Me.GrpAb)
        Me.TabWCond.Controls.Add(Me.GrpSard)
        Me.TabWCond.Controls.Add(Me.GrpComp)
        Me.TabWCond.Location = New System.Drawing.Point(4, 28)
        Me.TabWCond.Name = "TabWCond"
        Me.TabWCond.Size = New System.Drawing.Size(608, 433)
        Me.TabWCond.TabIndex = 2
        Me.TabWCond.Text = "Water-Cooled Condenser"
        '
        'BtnWRet
        '
        Me.BtnWRet.Location = New System.Drawing.Point(355, 385)
        Me.BtnWRet.Name = "BtnWRet"
        Me.BtnWRet.Size = New System.Drawing.Size(162, 34)
        Me.BtnWRet.TabIndex = 18
        Me.BtnWRet.Text = "Return to Main Page"
        Me.BtnWRet.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(2, 379)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(108, 19)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Shell Material:"
        '
        'GrpTAb
        '
        Me.GrpTAb.BackColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrpTAb.Controls.Add(Me.LBHava)
        Me.GrpTAb.Controls.Add(Me.CmbxTAb)
        Me.GrpTAb.Controls.Add(Me.Label6)
        Me.GrpTAb.Controls.Add(Me.Label1)
        Me.GrpTAb.Location = New System.Drawing.Point(8, 249)
        Me.GrpTAb.Name = "GrpTAb"
        Me.GrpTAb.Size = New System.Drawing.Size(594, 119)
        Me.GrpTAb.TabIndex = 16
        Me.GrpTAb.TabStop = False
        Me.GrpTAb.Text = "Water Temperature"
        '
        'LBHava
        '
        Me.LBHava.CheckOnClick = True
        Me.LBHava.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBHava.Items.AddRange(New Object() {"- Mountainous Areas", "- Dry Temperate Areas", "- Humid Temperate Areas", "- Hot & Dry Areas", "- Hot & Humid Areas", "- Hot & Very Humid Areas"})
        Me.LBHava.Location = New System.Drawing.Point(158, 23)
        Me.LBHava.Name = "LBHava"
        Me.LBHava.Size = New System.Drawing.Size(204, 52)
        Me.LBHava.TabIndex = 9
        '
        'CmbxTAb
        '
        Me.CmbxTAb.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CmbxTAb.FormattingEnabled = True
        Me.CmbxTAb.Location = New System.Drawing.Point(202, 85)
        Me.CmbxTAb.Name = "CmbxTAb"
        Me.CmbxTAb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbxTAb.Size = New System.Drawing.Size(72, 27)
        Me.CmbxTAb.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(142, 19)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Weather Condition:"
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(182, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Water Inlet Temperature:"
        '
        'RbtnSteel
        '
        Me.RbtnSteel.AutoSize = True
        Me.RbtnSteel.Location = New System.Drawing.Point(117, 404)
        Me.RbtnSteel.Name = "RbtnSteel"
        Me.RbtnSteel.Size = New System.Drawing.Size(124, 23)
        Me.RbtnSteel.TabIndex = 15
        Me.RbtnSteel.Text = "Stainless Steel"
        Me.RbtnSteel.UseVisualStyleBackColor = True
        '
        'RbtnAhan
        '
        Me.RbtnAhan.AutoSize = True
        Me.RbtnAhan.Checked = True
        Me.RbtnAhan.Location = New System.Drawing.Point(117, 379)
        Me.RbtnAhan.Name = "RbtnAhan"
        Me.RbtnAhan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RbtnAhan.Size = New System.Drawing.Size(114, 23)
        Me.RbtnAhan.TabIndex = 14
        Me.RbtnAhan.TabStop = True
        Me.RbtnAhan.Text = "Carbon Steel"
        Me.RbtnAhan.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.Location = New System.Drawing.Point(522, 385)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(74, 34)
        Me.BtnExit.TabIndex = 13
        Me.BtnExit.Text = "Exit"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'BtnWCond
        '
        Me.BtnWCond.Location = New System.Drawing.Point(267, 385)
        Me.BtnWCond.Name = "BtnWCond"
        Me.BtnWCond.Size = New System.Drawing.Size(81, 34)
        Me.BtnWCond.TabIndex = 12
        Me.BtnWCond.Text = "Select"
        Me.BtnWCond.UseVisualStyleBackColor = True
        '
        'GrpAb
        '
        Me.GrpAb.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrpAb.Controls.Add(Me.AbDarya)
        Me.GrpAb.Controls.Add(Me.AbSakht)
        Me.GrpAb.Controls.Add(Me.AbRud)
        Me.GrpAb.Controls.Add(Me.AbShahr)
        Me.GrpAb.Controls.Add(Me.AbBorj)
        Me.GrpAb.Controls.Add(Me.Label2)
        Me.GrpAb.Location = New System.Drawing.Point(6, 145)
        Me.GrpAb.Name = "GrpAb"
        Me.GrpAb.Size = New System.Drawing.Size(596, 98)
        Me.GrpAb.TabIndex = 11
        Me.GrpAb.TabStop = False
        Me.GrpAb.Text = "Water Quality"
        '
        'AbDarya
        '
        Me.AbDarya.AutoSize = True
        Me.AbDarya.Location = New System.Drawing.Point(230, 68)
        Me.AbDarya.Name = "AbDarya"
        Me.AbDarya.Size = New System.Drawing.Size(97, 23)
        Me.AbDarya.TabIndex = 5
        Me.AbDarya.TabStop = True
        Me.AbDarya.Text = "Sea Water"
        Me.AbDarya.UseVisualStyleBackColor = True
        '
        'AbSakht
        '
        Me.AbSakht.AutoSize = True
        Me.AbSakht.Location = New System.Drawing.Point(435, 68)
        Me.AbSakht.Name = "AbSakht"
        Me.AbSakht.Size = New System.Drawing.Size(110, 23)
        Me.AbSakht.TabIndex = 4
        Me.AbSakht.TabStop = True
        Me.AbSakht.Text = "Hard Water "
        Me.AbSakht.UseVisualStyleBackColor = True
        '
        'AbRud
        '
        Me.AbRud.AutoSize = True
        Me.AbRud.Location = New System.Drawing.Point(81, 68)
        Me.AbRud.Name = "AbRud"
        Me.AbRud.Size = New System.Drawing.Size(108, 23)
        Me.AbRud.TabIndex = 3
        Me.AbRud.TabStop = True
        Me.AbRud.Text = "River Water"
        Me.AbRud.UseVisualStyleBackColor = True
        '
        'AbShahr
        '
        Me.AbShahr.AutoSize = True
        Me.AbShahr.Location = New System.Drawing.Point(435, 29)
        Me.AbShahr.Name = "AbShahr"
        Me.AbShahr.Size = New System.Drawing.Size(127, 23)
        Me.AbShahr.TabIndex = 2
        Me.AbShahr.TabStop = True
        Me.AbShahr.Text = "Purified Water"
        Me.AbShahr.UseVisualStyleBackColor = True
        '
        'AbBorj
        '
        Me.AbBorj.AutoSize = True
        Me.AbBorj.Location = New System.Drawing.Point(230, 29)
        Me.AbBorj.Name = "AbBorj"
        Me.AbBorj.Size = New System.Drawing.Size(170, 23)
        Me.AbBorj.TabIndex = 1
        Me.AbBorj.TabStop = True
        Me.AbBorj.Text = "Cooling Tower Water"
        Me.AbBorj.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(185, 19)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Water Quality Coefficient:"
        '
        'GrpSard
        '
        Me.GrpSard.BackColor = System.Drawing.Color.AliceBlue
        Me.GrpSard.Controls.Add(Me.RbtnTah)
        Me.GrpSard.Controls.Add(Me.RbtnWPain)
        Me.GrpSard.Controls.Add(Me.RbtnWbala)
        Me.GrpSard.Controls.Add(Me.Label3)
        Me.GrpSard.Location = New System.Drawing.Point(309, 12)
        Me.GrpSard.Name = "GrpSard"
        Me.GrpSard.Size = New System.Drawing.Size(295, 127)
        Me.GrpSard.TabIndex = 9
        Me.GrpSard.TabStop = False
        Me.GrpSard.Text = "Application"
        '
        'RbtnTah
        '
        Me.RbtnTah.AutoSize = True
        Me.RbtnTah.Location = New System.Drawing.Point(10, 45)
        Me.RbtnTah.Name = "RbtnTah"
        Me.RbtnTah.Size = New System.Drawing.Size(138, 23)
        Me.RbtnTah.TabIndex = 3
        Me.RbtnTah.TabStop = True
        Me.RbtnTah.Text = "Air Conditioning"
        Me.RbtnTah.UseVisualStyleBackColor = True
        '
        'RbtnWPain
        '
        Me.RbtnWPain.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.RbtnWPain.AutoSize = True
        Me.RbtnWPain.Location = New System.Drawing.Point(10, 96)
        Me.RbtnWPain.Name = "RbtnWPain"
        Me.RbtnWPain.Size = New System.Drawing.Size(183, 23)
        Me.RbtnWPain.TabIndex = 2
        Me.RbtnWPain.TabStop = True
        Me.RbtnWPain.Text = "Below-Zero Cold Room"
        Me.RbtnWPain.UseVisualStyleBackColor = True
        '
        'RbtnWbala
        '
        Me.RbtnWbala.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.RbtnWbala.AutoSize = True
        Me.RbtnWbala.Location = New System.Drawing.Point(10, 70)
        Me.RbtnWbala.Name = "RbtnWbala"
        Me.RbtnWbala.Size = New System.Drawing.Size(174, 23)
        Me.RbtnWbala.TabIndex = 1
        Me.RbtnWbala.TabStop = True
        Me.RbtnWbala.Text = "Over-Zero Cold Room"
        Me.RbtnWbala.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 19)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Operation Condition:"
        '
        'GrpComp
        '
        Me.GrpComp.BackColor = System.Drawing.Color.AliceBlue
        Me.GrpComp.Controls.Add(Me.CmbxWComp)
        Me.GrpComp.Controls.Add(Me.Label4)
        Me.GrpComp.Controls.Add(Me.Label5)
        Me.GrpComp.Controls.Add(Me.RbtnWBitz)
        Me.GrpComp.Controls.Add(Me.RbtnWDWM)
        Me.GrpComp.Location = New System.Drawing.Point(8, 12)
        Me.GrpComp.Name = "GrpComp"
        Me.GrpComp.Size = New System.Drawing.Size(295, 127)
        Me.GrpComp.TabIndex = 10
        Me.GrpComp.TabStop = False
        Me.GrpComp.Text = "Compressor"
        '
        'CmbxWComp
        '
        Me.CmbxWComp.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.CmbxWComp.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CmbxWComp.FormattingEnabled = True
        Me.CmbxWComp.Location = New System.Drawing.Point(153, 83)
        Me.CmbxWComp.Name = "CmbxWComp"
        Me.CmbxWComp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbxWComp.Size = New System.Drawing.Size(121, 25)
        Me.CmbxWComp.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(141, 19)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Compressor Model:"
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 31)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 19)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Compressor Type:"
        '
        'RbtnWBitz
        '
        Me.RbtnWBitz.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.RbtnWBitz.AutoSize = True
        Me.RbtnWBitz.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbtnWBitz.Location = New System.Drawing.Point(219, 31)
        Me.RbtnWBitz.Name = "RbtnWBitz"
        Me.RbtnWBitz.Size = New System.Drawing.Size(66, 23)
        Me.RbtnWBitz.TabIndex = 1
        Me.RbtnWBitz.TabStop = True
        Me.RbtnWBitz.Text = "Bitzer"
        Me.RbtnWBitz.UseVisualStyleBackColor = True
        '
        'RbtnWDWM
        '
        Me.RbtnWDWM.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.RbtnWDWM.AutoSize = True
        Me.RbtnWDWM.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbtnWDWM.Location = New System.Drawing.Point(146, 31)
        Me.RbtnWDWM.Name = "RbtnWDWM"
        Me.RbtnWDWM.Size = New System.Drawing.Size(66, 23)
        Me.RbtnWDWM.TabIndex = 0
        Me.RbtnWDWM.TabStop = True
        Me.RbtnWDWM.Text = "DWM"
        Me.RbtnWDWM.UseVisualStyleBackColor = True
        '
        'TabCond
        '
        Me.TabCond.BackColor = System.Drawing.Color.Lavender
        Me.TabCond.Controls.Add(Me.BtnCRet)
        Me.TabCond.Controls.Add(Me.RbtnH)
        Me.TabCond.Controls.Add(Me.RbtnS)
        Me.TabCond.Controls.Add(Me.BtnCancel_Cond)
        Me.TabCond.Controls.Add(Me.BtnCond)
        Me.TabCond.Controls.Add(Me.GrpEnv_Cond)
        Me.TabCond.Controls.Add(Me.GrpSard_Cond)
        Me.TabCond.Controls.Add(Me.GrpComp_Cond)
        Me.TabCond.Location = New System.Drawing.Point(4, 28)
        Me.TabCond.Name = "TabCond"
        Me.TabCond.Padding = New System.Windows.Forms.Padding(3)
        Me.TabCond.Size = New System.Drawing.Size(608, 433)
        Me.TabCond.TabIndex = 1
        Me.TabCond.Text = "Air-Cooled Condenser"
        '
        'BtnCRet
        '
        Me.BtnCRet.Location = New System.Drawing.Point(353, 382)
        Me.BtnCRet.Name = "BtnCRet"
        Me.BtnCRet.Size = New System.Drawing.Size(159, 34)
        Me.BtnCRet.TabIndex = 19
        Me.BtnCRet.Text = "Return to Main Page"
        Me.BtnCRet.UseVisualStyleBackColor = True
        '
        'RbtnH
        '
        Me.RbtnH.AutoSize = True
        Me.RbtnH.Location = New System.Drawing.Point(8, 397)
        Me.RbtnH.Margin = New System.Windows.Forms.Padding(0)
        Me.RbtnH.Name = "RbtnH"
        Me.RbtnH.Size = New System.Drawing.Size(174, 23)
        Me.RbtnH.TabIndex = 8
        Me.RbtnH.Text = "Horizontal Condenser"
        Me.RbtnH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RbtnH.UseVisualStyleBackColor = True
        '
        'RbtnS
        '
        Me.RbtnS.AutoSize = True
        Me.RbtnS.Checked = True
        Me.RbtnS.Location = New System.Drawing.Point(8, 374)
        Me.RbtnS.Margin = New System.Windows.Forms.Padding(0)
        Me.RbtnS.Name = "RbtnS"
        Me.RbtnS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RbtnS.Size = New System.Drawing.Size(153, 23)
        Me.RbtnS.TabIndex = 7
        Me.RbtnS.TabStop = True
        Me.RbtnS.Text = "Vertical Condenser"
        Me.RbtnS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RbtnS.UseVisualStyleBackColor = True
        '
        'BtnCancel_Cond
        '
        Me.BtnCancel_Cond.Location = New System.Drawing.Point(518, 382)
        Me.BtnCancel_Cond.Name = "BtnCancel_Cond"
        Me.BtnCancel_Cond.Size = New System.Drawing.Size(74, 34)
        Me.BtnCancel_Cond.TabIndex = 6
        Me.BtnCancel_Cond.Text = "Exit"
        Me.BtnCancel_Cond.UseVisualStyleBackColor = True
        '
        'BtnCond
        '
        Me.BtnCond.Location = New System.Drawing.Point(270, 382)
        Me.BtnCond.Name = "BtnCond"
        Me.BtnCond.Size = New System.Drawing.Size(77, 34)
        Me.BtnCond.TabIndex = 5
        Me.BtnCond.Text = "Select"
        Me.BtnCond.UseVisualStyleBackColor = True
        '
        'GrpEnv_Cond
        '
        Me.GrpEnv_Cond.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.GrpEnv_Cond.Controls.Add(Me.RBtnGarm_Cond)
        Me.GrpEnv_Cond.Controls.Add(Me.RBtnMid_Cond)
        Me.GrpEnv_Cond.Controls.Add(Me.RBtnSard_Cond)
        Me.GrpEnv_Cond.Controls.Add(Me.LblEnv_Cond)
        Me.GrpEnv_Cond.Location = New System.Drawing.Point(6, 247)
        Me.GrpEnv_Cond.Name = "GrpEnv_Cond"
        Me.GrpEnv_Cond.Size = New System.Drawing.Size(596, 117)
        Me.GrpEnv_Cond.TabIndex = 2
        Me.GrpEnv_Cond.TabStop = False
        Me.GrpEnv_Cond.Text = "Ambient Temperature"
        '
        'RBtnGarm_Cond
        '
        Me.RBtnGarm_Cond.AutoSize = True
        Me.RBtnGarm_Cond.Location = New System.Drawing.Point(239, 86)
        Me.RBtnGarm_Cond.Name = "RBtnGarm_Cond"
        Me.RBtnGarm_Cond.Size = New System.Drawing.Size(138, 23)
        Me.RBtnGarm_Cond.TabIndex = 3
        Me.RBtnGarm_Cond.TabStop = True
        Me.RBtnGarm_Cond.Text = "Tropical Regions"
        Me.RBtnGarm_Cond.UseVisualStyleBackColor = True
        '
        'RBtnMid_Cond
        '
        Me.RBtnMid_Cond.AutoSize = True
        Me.RBtnMid_Cond.Location = New System.Drawing.Point(239, 55)
        Me.RBtnMid_Cond.Name = "RBtnMid_Cond"
        Me.RBtnMid_Cond.Size = New System.Drawing.Size(157, 23)
        Me.RBtnMid_Cond.TabIndex = 2
        Me.RBtnMid_Cond.TabStop = True
        Me.RBtnMid_Cond.Text = "Temperate Regions"
        Me.RBtnMid_Cond.UseVisualStyleBackColor = True
        '
        'RBtnSard_Cond
        '
        Me.RBtnSard_Cond.AutoSize = True
        Me.RBtnSard_Cond.Location = New System.Drawing.Point(239, 24)
        Me.RBtnSard_Cond.Name = "RBtnSard_Cond"
        Me.RBtnSard_Cond.Size = New System.Drawing.Size(114, 23)
        Me.RBtnSard_Cond.TabIndex = 1
        Me.RBtnSard_Cond.TabStop = True
        Me.RBtnSard_Cond.Text = "Cold Regions"
        Me.RBtnSard_Cond.UseVisualStyleBackColor = True
        '
        'LblEnv_Cond
        '
        Me.LblEnv_Cond.AutoSize = True
        Me.LblEnv_Cond.Location = New System.Drawing.Point(13, 22)
        Me.LblEnv_Cond.Name = "LblEnv_Cond"
        Me.LblEnv_Cond.Size = New System.Drawing.Size(142, 19)
        Me.LblEnv_Cond.TabIndex = 0
        Me.LblEnv_Cond.Text = "Weather Condition:"
        '
        'GrpSard_Cond
        '
        Me.GrpSard_Cond.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.GrpSard_Cond.Controls.Add(Me.RbtnTahC)
        Me.GrpSard_Cond.Controls.Add(Me.RBtnPain)
        Me.GrpSard_Cond.Controls.Add(Me.RBtnBala)
        Me.GrpSard_Cond.Controls.Add(Me.LblApp_Cond)
        Me.GrpSard_Cond.Location = New System.Drawing.Point(3, 8)
        Me.GrpSard_Cond.Name = "GrpSard_Cond"
        Me.GrpSard_Cond.Size = New System.Drawing.Size(599, 117)
        Me.GrpSard_Cond.TabIndex = 0
        Me.GrpSard_Cond.TabStop = False
        Me.GrpSard_Cond.Text = "Application"
        '
        'RbtnTahC
        '
        Me.RbtnTahC.AutoSize = True
        Me.RbtnTahC.Location = New System.Drawing.Point(209, 88)
        Me.RbtnTahC.Name = "RbtnTahC"
        Me.RbtnTahC.Size = New System.Drawing.Size(138, 23)
        Me.RbtnTahC.TabIndex = 3
        Me.RbtnTahC.TabStop = True
        Me.RbtnTahC.Text = "Air Conditioning"
        Me.RbtnTahC.UseVisualStyleBackColor = True
        '
        'RBtnPain
        '
        Me.RBtnPain.AutoSize = True
        Me.RBtnPain.Location = New System.Drawing.Point(209, 57)
        Me.RBtnPain.Name = "RBtnPain"
        Me.RBtnPain.Size = New System.Drawing.Size(183, 23)
        Me.RBtnPain.TabIndex = 2
        Me.RBtnPain.TabStop = True
        Me.RBtnPain.Text = "Below-Zero Cold Room"
        Me.RBtnPain.UseVisualStyleBackColor = True
        '
        'RBtnBala
        '
        Me.RBtnBala.AutoSize = True
        Me.RBtnBala.Location = New System.Drawing.Point(209, 25)
        Me.RBtnBala.Name = "RBtnBala"
        Me.RBtnBala.Size = New System.Drawing.Size(174, 23)
        Me.RBtnBala.TabIndex = 1
        Me.RBtnBala.TabStop = True
        Me.RBtnBala.Text = "Over-Zero Cold Room"
        Me.RBtnBala.UseVisualStyleBackColor = True
        '
        'LblApp_Cond
        '
        Me.LblApp_Cond.AutoSize = True
        Me.LblApp_Cond.Location = New System.Drawing.Point(17, 31)
        Me.LblApp_Cond.Name = "LblApp_Cond"
        Me.LblApp_Cond.Size = New System.Drawing.Size(152, 19)
        Me.LblApp_Cond.TabIndex = 0
        Me.LblApp_Cond.Text = "Operation Condition:"
        '
        'GrpComp_Cond
        '
        Me.GrpComp_Cond.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GrpComp_Cond.Controls.Add(Me.CmbxCompMdl_Cond)
        Me.GrpComp_Cond.Controls.Add(Me.LblCompMdl_Cond)
        Me.GrpComp_Cond.Controls.Add(Me.LblCompTyp_Cond)
        Me.GrpComp_Cond.Controls.Add(Me.RbtnBitz_Cond)
        Me.GrpComp_Cond.Controls.Add(Me.RbtnDWM_Cond)
        Me.GrpComp_Cond.Location = New System.Drawing.Point(6, 131)
        Me.GrpComp_Cond.Name = "GrpComp_Cond"
        Me.GrpComp_Cond.Size = New System.Drawing.Size(596, 110)
        Me.GrpComp_Cond.TabIndex = 1
        Me.GrpComp_Cond.TabStop = False
        Me.GrpComp_Cond.Text = "Compressor"
        '
        'CmbxCompMdl_Cond
        '
        Me.CmbxCompMdl_Cond.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CmbxCompMdl_Cond.FormattingEnabled = True
        Me.CmbxCompMdl_Cond.Location = New System.Drawing.Point(206, 73)
        Me.CmbxCompMdl_Cond.Name = "CmbxCompMdl_Cond"
        Me.CmbxCompMdl_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbxCompMdl_Cond.Size = New System.Drawing.Size(121, 25)
        Me.CmbxCompMdl_Cond.TabIndex = 4
        '
        'LblCompMdl_Cond
        '
        Me.LblCompMdl_Cond.AutoSize = True
        Me.LblCompMdl_Cond.Location = New System.Drawing.Point(14, 74)
        Me.LblCompMdl_Cond.Name = "LblCompMdl_Cond"
        Me.LblCompMdl_Cond.Size = New System.Drawing.Size(141, 19)
        Me.LblCompMdl_Cond.TabIndex = 3
        Me.LblCompMdl_Cond.Text = "Compressor Model:"
        '
        'LblCompTyp_Cond
        '
        Me.LblCompTyp_Cond.AutoSize = True
        Me.LblCompTyp_Cond.Location = New System.Drawing.Point(14, 37)
        Me.LblCompTyp_Cond.Name = "LblCompTyp_Cond"
        Me.LblCompTyp_Cond.Size = New System.Drawing.Size(130, 19)
        Me.LblCompTyp_Cond.TabIndex = 2
        Me.LblCompTyp_Cond.Text = "Compressor Type:"
        '
        'RbtnBitz_Cond
        '
        Me.RbtnBitz_Cond.AutoSize = True
        Me.RbtnBitz_Cond.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbtnBitz_Cond.Location = New System.Drawing.Point(313, 35)
        Me.RbtnBitz_Cond.Name = "RbtnBitz_Cond"
        Me.RbtnBitz_Cond.Size = New System.Drawing.Size(66, 23)
        Me.RbtnBitz_Cond.TabIndex = 1
        Me.RbtnBitz_Cond.TabStop = True
        Me.RbtnBitz_Cond.Text = "Bitzer"
        Me.RbtnBitz_Cond.UseVisualStyleBackColor = True
        '
        'RbtnDWM_Cond
        '
        Me.RbtnDWM_Cond.AutoSize = True
        Me.RbtnDWM_Cond.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbtnDWM_Cond.Location = New System.Drawing.Point(206, 35)
        Me.RbtnDWM_Cond.Name = "RbtnDWM_Cond"
        Me.RbtnDWM_Cond.Size = New System.Drawing.Size(66, 23)
        Me.RbtnDWM_Cond.TabIndex = 0
        Me.RbtnDWM_Cond.TabStop = True
        Me.RbtnDWM_Cond.Text = "DWM"
        Me.RbtnDWM_Cond.UseVisualStyleBackColor = True
        '
        'TabEvap
        '
        Me.TabEvap.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TabEvap.Controls.Add(Me.Button1)
        Me.TabEvap.Controls.Add(Me.CmbxEvapNo_Evap)
        Me.TabEvap.Controls.Add(Me.BtnCancel_Evap)
        Me.TabEvap.Controls.Add(Me.LblEvapNo_Evap)
        Me.TabEvap.Controls.Add(Me.BtnEvap_Evap)
        Me.TabEvap.Controls.Add(Me.GrpEnv_Evap)
        Me.TabEvap.Controls.Add(Me.GrpSard_Evap)
        Me.TabEvap.Controls.Add(Me.GrpComp_Evap)
        Me.TabEvap.Font = New System.Drawing.Font("B Yekan", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TabEvap.Location = New System.Drawing.Point(4, 28)
        Me.TabEvap.Name = "TabEvap"
        Me.TabEvap.Padding = New System.Windows.Forms.Padding(3)
        Me.TabEvap.Size = New System.Drawing.Size(608, 433)
        Me.TabEvap.TabIndex = 0
        Me.TabEvap.Text = "Evaporator"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(357, 389)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(165, 34)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "Return to Main Page"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CmbxEvapNo_Evap
        '
        Me.CmbxEvapNo_Evap.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CmbxEvapNo_Evap.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.CmbxEvapNo_Evap.Location = New System.Drawing.Point(177, 396)
        Me.CmbxEvapNo_Evap.Name = "CmbxEvapNo_Evap"
        Me.CmbxEvapNo_Evap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbxEvapNo_Evap.Size = New System.Drawing.Size(54, 25)
        Me.CmbxEvapNo_Evap.TabIndex = 4
        '
        'BtnCancel_Evap
        '
        Me.BtnCancel_Evap.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel_Evap.Location = New System.Drawing.Point(525, 389)
        Me.BtnCancel_Evap.Name = "BtnCancel_Evap"
        Me.BtnCancel_Evap.Size = New System.Drawing.Size(74, 34)
        Me.BtnCancel_Evap.TabIndex = 6
        Me.BtnCancel_Evap.Text = "Exit"
        Me.BtnCancel_Evap.UseVisualStyleBackColor = True
        '
        'LblEvapNo_Evap
        '
        Me.LblEvapNo_Evap.AutoSize = True
        Me.LblEvapNo_Evap.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEvapNo_Evap.Location = New System.Drawing.Point(6, 397)
        Me.LblEvapNo_Evap.Name = "LblEvapNo_Evap"
        Me.LblEvapNo_Evap.Size = New System.Drawing.Size(174, 19)
        Me.LblEvapNo_Evap.TabIndex = 20
        Me.LblEvapNo_Evap.Text = "Number of Evaporators:"
        '
        'BtnEvap_Evap
        '
        Me.BtnEvap_Evap.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEvap_Evap.Location = New System.Drawing.Point(283, 389)
        Me.BtnEvap_Evap.Name = "BtnEvap_Evap"
        Me.BtnEvap_Evap.Size = New System.Drawing.Size(71, 34)
        Me.BtnEvap_Evap.TabIndex = 5
        Me.BtnEvap_Evap.Text = "Select"
        Me.BtnEvap_Evap.UseVisualStyleBackColor = True
        '
        'GrpEnv_Evap
        '
        Me.GrpEnv_Evap.BackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(152, Byte), Integer))
        Me.GrpEnv_Evap.Controls.Add(Me.RBtnGarm)
        Me.GrpEnv_Evap.Controls.Add(Me.RBtnMid)
        Me.GrpEnv_Evap.Controls.Add(Me.RBtnSard)
        Me.GrpEnv_Evap.Controls.Add(Me.LblEnv_Evap)
        Me.GrpEnv_Evap.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpEnv_Evap.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.GrpEnv_Evap.Location = New System.Drawing.Point(6, 271)
        Me.GrpEnv_Evap.Name = "GrpEnv_Evap"
        Me.GrpEnv_Evap.Size = New System.Drawing.Size(596, 112)
        Me.GrpEnv_Evap.TabIndex = 3
        Me.GrpEnv_Evap.TabStop = False
        Me.GrpEnv_Evap.Text = "Ambient Temperature"
        '
        'RBtnGarm
        '
        Me.RBtnGarm.AutoSize = True
        Me.RBtnGarm.Cursor = System.Windows.Forms.Cursors.Default
        Me.RBtnGarm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtnGarm.Location = New System.Drawing.Point(178, 85)
        Me.RBtnGarm.Name = "RBtnGarm"
        Me.RBtnGarm.Size = New System.Drawing.Size(138, 23)
        Me.RBtnGarm.TabIndex = 3
        Me.RBtnGarm.TabStop = True
        Me.RBtnGarm.Text = "Tropical Regions"
        Me.RBtnGarm.UseVisualStyleBackColor = True
        '
        'RBtnMid
        '
        Me.RBtnMid.AutoSize = True
        Me.RBtnMid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtnMid.Location = New System.Drawing.Point(178, 56)
        Me.RBtnMid.Name = "RBtnMid"
        Me.RBtnMid.Size = New System.Drawing.Size(157, 23)
        Me.RBtnMid.TabIndex = 2
        Me.RBtnMid.TabStop = True
        Me.RBtnMid.Text = "Temperate Regions"
        Me.RBtnMid.UseVisualStyleBackColor = True
        '
        'RBtnSard
        '
        Me.RBtnSard.AutoSize = True
        Me.RBtnSard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtnSard.Location = New System.Drawing.Point(178, 27)
        Me.RBtnSard.Name = "RBtnSard"
        Me.RBtnSard.Size = New System.Drawing.Size(114, 23)
        Me.RBtnSard.TabIndex = 1
        Me.RBtnSard.TabStop = True
        Me.RBtnSard.Text = "Cold Regions"
        Me.RBtnSard.UseVisualStyleBackColor = True
        '
        'LblEnv_Evap
        '
        Me.LblEnv_Evap.AutoSize = True
        Me.LblEnv_Evap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblEnv_Evap.Location = New System.Drawing.Point(6, 29)
        Me.LblEnv_Evap.Name = "LblEnv_Evap"
        Me.LblEnv_Evap.Size = New System.Drawing.Size(142, 19)
        Me.LblEnv_Evap.TabIndex = 0
        Me.LblEnv_Evap.Text = "Weather Condition:"
        '
        'GrpSard_Evap
        '
        Me.GrpSard_Evap.BackColor = System.Drawing.Color.LemonChiffon
        Me.GrpSard_Evap.Controls.Add(Me.RBtnPish)
        Me.GrpSard_Evap.Controls.Add(Me.Lbl4)
        Me.GrpSard_Evap.Controls.Add(Me.RBtnMee)
        Me.GrpSard_Evap.Controls.Add(Me.Lbl2)
        Me.GrpSard_Evap.Controls.Add(Me.LbLApp_Evap)
        Me.GrpSard_Evap.Controls.Add(Me.Lbl1)
        Me.GrpSard_Evap.Controls.Add(Me.RBtnFru)
        Me.GrpSard_Evap.Controls.Add(Me.Lbl3)
        Me.GrpSard_Evap.Controls.Add(Me.PicCadr)
        Me.GrpSard_Evap.Controls.Add(Me.RBtnTun)
        Me.GrpSard_Evap.Controls.Add(Me.RBtnDai)
        Me.GrpSard_Evap.Controls.Add(Me.RBtnIce)
        Me.GrpSard_Evap.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpSard_Evap.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.GrpSard_Evap.Location = New System.Drawing.Point(6, 0)
        Me.GrpSard_Evap.Name = "GrpSard_Evap"
        Me.GrpSard_Evap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GrpSard_Evap.Size = New System.Drawing.Size(596, 185)
        Me.GrpSard_Evap.TabIndex = 1
        Me.GrpSard_Evap.TabStop = False
        Me.GrpSard_Evap.Text = "Cold Room Specification"
        '
        'RBtnPish
        '
        Me.RBtnPish.AutoSize = True
        Me.RBtnPish.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBtnPish.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RBtnPish.Location = New System.Drawing.Point(97, 74)
        Me.RBtnPish.Name = "RBtnPish"
        Me.RBtnPish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RBtnPish.Size = New System.Drawing.Size(121, 23)
        Me.RBtnPish.TabIndex = 5
        Me.RBtnPish.TabStop = True
        Me.RBtnPish.Text = "Chilling Room"
        Me.RBtnPish.UseVisualStyleBackColor = True
        '
        'Lbl4
        '
        Me.Lbl4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl4.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Lbl4.Location = New System.Drawing.Point(270, 138)
        Me.Lbl4.Name = "Lbl4"
        Me.Lbl4.Size = New System.Drawing.Size(211, 26)
        Me.Lbl4.TabIndex = 8
        '
        'RBtnMee
        '
        Me.RBtnMee.AutoSize = True
        Me.RBtnMee.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBtnMee.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtnMee.Location = New System.Drawing.Point(97, 101)
        Me.RBtnMee.Name = "RBtnMee"
        Me.RBtnMee.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RBtnMee.Size = New System.Drawing.Size(120, 23)
        Me.RBtnMee.TabIndex = 3
        Me.RBtnMee.TabStop = True
        Me.RBtnMee.Text = "Meet Storage"
        Me.RBtnMee.UseVisualStyleBackColor = True
        '
        'Lbl2
        '
        Me.Lbl2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl2.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Lbl2.Location = New System.Drawing.Point(271, 109)
        Me.Lbl2.Name = "Lbl2"
        Me.Lbl2.Size = New System.Drawing.Size(161, 21)
        Me.Lbl2.TabIndex = 7
        '
        'LbLApp_Evap
        '
        Me.LbLApp_Evap.AutoSize = True
        Me.LbLApp_Evap.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbLApp_Evap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LbLApp_Evap.Location = New System.Drawing.Point(6, 23)
        Me.LbLApp_Evap.Name = "LbLApp_Evap"
        Me.LbLApp_Evap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LbLApp_Evap.Size = New System.Drawing.Size(91, 19)
        Me.LbLApp_Evap.TabIndex = 0
        Me.LbLApp_Evap.Text = "Application:"
        '
        'Lbl1
        '
        Me.Lbl1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl1.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Lbl1.Location = New System.Drawing.Point(272, 34)
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.Size = New System.Drawing.Size(308, 58)
        Me.Lbl1.TabIndex = 6
        Me.Lbl1.UseCompatibleTextRendering = True
        '
        'RBtnFru
        '
        Me.RBtnFru.AutoSize = True
        Me.RBtnFru.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBtnFru.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtnFru.Location = New System.Drawing.Point(97, 23)
        Me.RBtnFru.Name = "RBtnFru"
        Me.RBtnFru.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RBtnFru.Size = New System.Drawing.Size(116, 23)
        Me.RBtnFru.TabIndex = 1
        Me.RBtnFru.TabStop = True
        Me.RBtnFru.Text = "Fruit Storage"
        Me.RBtnFru.UseVisualStyleBackColor = True
        '
        'Lbl3
        '
        Me.Lbl3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl3.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Lbl3.Location = New System.Drawing.Point(487, 138)
        Me.Lbl3.Name = "Lbl3"
        Me.Lbl3.Size = New System.Drawing.Size(93, 26)
        Me.Lbl3.TabIndex = 9
        Me.Lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PicCadr
        '
        Me.PicCadr.Image = My.Resources.Resources.tunelE
        Me.PicCadr.Location = New System.Drawing.Point(242, 15)
        Me.PicCadr.Name = "PicCadr"
        Me.PicCadr.Size = New System.Drawing.Size(348, 161)
        Me.PicCadr.TabIndex = 11
        Me.PicCadr.TabStop = False
        '
        'RBtnTun
        '
        Me.RBtnTun.AutoSize = True
        Me.RBtnTun.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBtnTun.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtnTun.Location = New System.Drawing.Point(97, 155)
        Me.RBtnTun.Name = "RBtnTun"
        Me.RBtnTun.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RBtnTun.Size = New System.Drawing.Size(113, 23)
        Me.RBtnTun.TabIndex = 6
        Me.RBtnTun.TabStop = True
        Me.RBtnTun.Text = "Blast Freezer"
        Me.RBtnTun.UseVisualStyleBackColor = True
        '
        'RBtnDai
        '
        Me.RBtnDai.AutoSize = True
        Me.RBtnDai.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBtnDai.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtnDai.Location = New System.Drawing.Point(97, 48)
        Me.RBtnDai.Name = "RBtnDai"
        Me.RBtnDai.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RBtnDai.Size = New System.Drawing.Size(120, 23)
        Me.RBtnDai.TabIndex = 2
        Me.RBtnDai.TabStop = True
        Me.RBtnDai.Text = "Dairy Storage"
        Me.RBtnDai.UseVisualStyleBackColor = True
        '
        'RBtnIce
        '
        Me.RBtnIce.AutoSize = True
        Me.RBtnIce.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBtnIce.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtnIce.Location = New System.Drawing.Point(97, 128)
        Me.RBtnIce.Name = "RBtnIce"
        Me.RBtnIce.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RBtnIce.Size = New System.Drawing.Size(151, 23)
        Me.RBtnIce.TabIndex = 4
        Me.RBtnIce.TabStop = True
        Me.RBtnIce.Text = "Ice-Cream Storage"
        Me.RBtnIce.UseVisualStyleBackColor = True
        '
        'GrpComp_Evap
        '
        Me.GrpComp_Evap.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.GrpComp_Evap.Controls.Add(Me.CmbxCmpNo)
        Me.GrpComp_Evap.Controls.Add(Me.LblCompNo)
        Me.GrpComp_Evap.Controls.Add(Me.CmbxCmpMdl_Evap)
        Me.GrpComp_Evap.Controls.Add(Me.LblCompMdl_Evap)
        Me.GrpComp_Evap.Controls.Add(Me.RBtnBitzer_Evap)
        Me.GrpComp_Evap.Controls.Add(Me.RBtnDWM_Evap)
        Me.GrpComp_Evap.Controls.Add(Me.LblCompTyp_Evap)
        Me.GrpComp_Evap.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpComp_Evap.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.GrpComp_Evap.Location = New System.Drawing.Point(6, 186)
        Me.GrpComp_Evap.Name = "GrpComp_Evap"
        Me.GrpComp_Evap.Size = New System.Drawing.Size(596, 83)
        Me.GrpComp_Evap.TabIndex = 2
        Me.GrpComp_Evap.TabStop = False
        Me.GrpComp_Evap.Text = "Compressor "
        '
        'CmbxCmpNo
        '
        Me.CmbxCmpNo.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CmbxCmpNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmbxCmpNo.FormattingEnabled = True
        Me.CmbxCmpNo.Items.AddRange(New Object() {"1", "2", "3"})
        Me.CmbxCmpNo.Location = New System.Drawing.Point(490, 50)
        Me.CmbxCmpNo.Name = "CmbxCmpNo"
        Me.CmbxCmpNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbxCmpNo.Size = New System.Drawing.Size(59, 25)
        Me.CmbxCmpNo.TabIndex = 6
        '
        'LblCompNo
        '
        Me.LblCompNo.AutoSize = True
        Me.LblCompNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCompNo.Location = New System.Drawing.Point(307, 51)
        Me.LblCompNo.Name = "LblCompNo"
        Me.LblCompNo.Size = New System.Drawing.Size(177, 19)
        Me.LblCompNo.TabIndex = 5
        Me.LblCompNo.Text = "Number of Compressors:"
        '
        'CmbxCmpMdl_Evap
        '
        Me.CmbxCmpMdl_Evap.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbxCmpMdl_Evap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmbxCmpMdl_Evap.FormattingEnabled = True
        Me.CmbxCmpMdl_Evap.Items.AddRange(New Object() {"R-22", "R-134a", "R-404a/507a"})
        Me.CmbxCmpMdl_Evap.Location = New System.Drawing.Point(153, 50)
        Me.CmbxCmpMdl_Evap.Name = "CmbxCmpMdl_Evap"
        Me.CmbxCmpMdl_Evap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbxCmpMdl_Evap.Size = New System.Drawing.Size(123, 25)
        Me.CmbxCmpMdl_Evap.TabIndex = 4
        '
        'LblCompMdl_Evap
        '
        Me.LblCompMdl_Evap.AutoSize = True
        Me.LblCompMdl_Evap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCompMdl_Evap.Location = New System.Drawing.Point(6, 51)
        Me.LblCompMdl_Evap.Name = "LblCompMdl_Evap"
        Me.LblCompMdl_Evap.Size = New System.Drawing.Size(141, 19)
        Me.LblCompMdl_Evap.TabIndex = 3
        Me.LblCompMdl_Evap.Text = "Compressor Model:"
        '
        'RBtnBitzer_Evap
        '
        Me.RBtnBitzer_Evap.AutoSize = True
        Me.RBtnBitzer_Evap.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBtnBitzer_Evap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtnBitzer_Evap.Location = New System.Drawing.Point(295, 21)
        Me.RBtnBitzer_Evap.Name = "RBtnBitzer_Evap"
        Me.RBtnBitzer_Evap.Size = New System.Drawing.Size(66, 23)
        Me.RBtnBitzer_Evap.TabIndex = 2
        Me.RBtnBitzer_Evap.TabStop = True
        Me.RBtnBitzer_Evap.Text = "Bitzer"
        Me.RBtnBitzer_Evap.UseVisualStyleBackColor = True
        '
        'RBtnDWM_Evap
        '
        Me.RBtnDWM_Evap.AutoSize = True
        Me.RBtnDWM_Evap.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBtnDWM_Evap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtnDWM_Evap.Location = New System.Drawing.Point(178, 21)
        Me.RBtnDWM_Evap.Name = "RBtnDWM_Evap"
        Me.RBtnDWM_Evap.Size = New System.Drawing.Size(66, 23)
        Me.RBtnDWM_Evap.TabIndex = 1
        Me.RBtnDWM_Evap.TabStop = True
        Me.RBtnDWM_Evap.Text = "DWM"
        Me.RBtnDWM_Evap.UseVisualStyleBackColor = True
        '
        'LblCompTyp_Evap
        '
        Me.LblCompTyp_Evap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCompTyp_Evap.Location = New System.Drawing.Point(6, 23)
        Me.LblCompTyp_Evap.Name = "LblCompTyp_Evap"
        Me.LblCompTyp_Evap.Size = New System.Drawing.Size(132, 31)
        Me.LblCompTyp_Evap.TabIndex = 0
        Me.LblCompTyp_Evap.Text = "Compressor Type:"
        '
        'Tab
        '
        Me.Tab.Controls.Add(Me.TabEvap)
        Me.Tab.Controls.Add(Me.TabCond)
        Me.Tab.Controls.Add(Me.TabWCond)
        Me.Tab.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab.Location = New System.Drawing.Point(2, 27)
        Me.Tab.Name = "Tab"
        Me.Tab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tab.RightToLeftLayout = True
        Me.Tab.SelectedIndex = 0
        Me.Tab.Size = New System.Drawing.Size(616, 465)
        Me.Tab.TabIndex = 154
        '
        'CmbxRef
        '
        Me.CmbxRef.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbxRef.FormattingEnabled = True
        Me.CmbxRef.Items.AddRange(New Object() {"R-22", "R-134a", "R-404A/507a"})
        Me.CmbxRef.Location = New System.Drawing.Point(522, 27)
        Me.CmbxRef.Name = "CmbxRef"
        Me.CmbxRef.Size = New System.Drawing.Size(98, 25)
        Me.CmbxRef.TabIndex = 161
        '
        'LblRef
        '
        Me.LblRef.AutoSize = True
        Me.LblRef.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRef.Location = New System.Drawing.Point(437, 29)
        Me.LblRef.Name = "LblRef"
        Me.LblRef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblRef.Size = New System.Drawing.Size(90, 19)
        Me.LblRef.TabIndex = 160
        Me.LblRef.Text = "Refrigerant:"
        '
        'FrmUnitEN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(622, 493)
        Me.Controls.Add(Me.CmbxRef)
        Me.Controls.Add(Me.LblRef)
        Me.Controls.Add(Me.Tab)
        Me.Controls.Add(Me.MnuUnit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmUnitEN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Unit Selection"
        Me.MnuUnit.ResumeLayout(False)
        Me.MnuUnit.PerformLayout()
        Me.TabWCond.ResumeLayout(False)
        Me.TabWCond.PerformLayout()
        Me.GrpTAb.ResumeLayout(False)
        Me.GrpTAb.PerformLayout()
        Me.GrpAb.ResumeLayout(False)
        Me.GrpAb.PerformLayout()
        Me.GrpSard.ResumeLayout(False)
        Me.GrpSard.PerformLayout()
        Me.GrpComp.ResumeLayout(False)
        Me.GrpComp.PerformLayout()
        Me.TabCond.ResumeLayout(False)
        Me.TabCond.PerformLayout()
        Me.GrpEnv_Cond.ResumeLayout(False)
        Me.GrpEnv_Cond.PerformLayout()
        Me.GrpSard_Cond.ResumeLayout(False)
        Me.GrpSard_Cond.PerformLayout()
        Me.GrpComp_Cond.ResumeLayout(False)
        Me.GrpComp_Cond.PerformLayout()
        Me.TabEvap.ResumeLayout(False)
        Me.TabEvap.PerformLayout()
        Me.GrpEnv_Evap.ResumeLayout(False)
        Me.GrpEnv_Evap.PerformLayout()
        Me.GrpSard_Evap.ResumeLayout(False)
        Me.GrpSard_Evap.PerformLayout()
        CType(Me.PicCadr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpComp_Evap.ResumeLayout(False)
        Me.GrpComp_Evap.PerformLayout()
        Me.Tab.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
