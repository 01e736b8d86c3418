Partial Class FrmUnit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUnit))
        Me.LblRef = New System.Windows.Forms.Label()
        Me.CmbxRef = New System.Windows.Forms.ComboBox()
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
        Me.BtnERet = New System.Windows.Forms.Button()
        Me.LblEvapNo_Evap = New System.Windows.Forms.Label()
        Me.CmbxEvapNo_Evap = New System.Windows.Forms.ComboBox()
        Me.BtnCancel_Evap = New System.Windows.Forms.Button()
        Me.BtnEvap_Evap = New System.Windows.Forms.Button()
        Me.GrpEnv_Evap = New System.Windows.Forms.GroupBox()
        Me.RBtnGarm = New System.Windows.Forms.RadioButton()
        Me.RBtnMid = New System.Windows.Forms.RadioButton()
        Me.RBtnSard = New System.Windows.Forms.RadioButton()
        Me.LblEnv_Evap = New System.Windows.Forms.Label()
        Me.GrpSard_Evap = New System.Windows.Forms.GroupBox()
        Me.RBtnPish = New System.Windows.Forms.RadioButton()
        Me.RBtnMee = New System.Windows.Forms.RadioButton()
        Me.Lbl4 = New System.Windows.Forms.Label()
        Me.Lbl2 = New System.Windows.Forms.Label()
        Me.Lbl1 = New System.Windows.Forms.Label()
        Me.RBtnTun = New System.Windows.Forms.RadioButton()
        Me.RBtnIce = New System.Windows.Forms.RadioButton()
        Me.RBtnDai = New System.Windows.Forms.RadioButton()
        Me.RBtnFru = New System.Windows.Forms.RadioButton()
        Me.LbLApp_Evap = New System.Windows.Forms.Label()
        Me.Lbl3 = New System.Windows.Forms.Label()
        Me.PicCadr = New System.Windows.Forms.PictureBox()
        Me.GrpComp_Evap = New System.Windows.Forms.GroupBox()
        Me.CmbxCmpNo = New System.Windows.Forms.ComboBox()
        Me.LblCompNo = New System.Windows.Forms.Label()
        Me.CmbxCmpMdl_Evap = New System.Windows.Forms.ComboBox()
        Me.LblCompMdl_Evap = New System.Windows.Forms.Label()
        Me.RBtnBitzer_Evap = New System.Windows.Forms.RadioButton()
        Me.RBtnDWM_Evap = New System.Windows.Forms.RadioButton()
        Me.LblCompTyp_Evap = New System.Windows.Forms.Label()
        Me.Tab = New System.Windows.Forms.TabControl()
        Me.TabWCond = New System.Windows.Forms.TabPage()
        Me.BtnWRet = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GrpTAb = New System.Windows.Forms.GroupBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.LBHava = New System.Windows.Forms.CheckedListBox()
        Me.CmbxTAb = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RbtnSteel = New System.Windows.Forms.RadioButton()
        Me.RbtnAhan = New System.Windows.Forms.RadioButton()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnWCond = New System.Windows.Forms.Button()
        Me.GrpAb = New System.Windows.Forms.GroupBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.AbDarya = New System.Windows.Forms.RadioButton()
        Me.AbSakht = New System.Windows.Forms.RadioButton()
        Me.AbRud = New System.Windows.Forms.RadioButton()
        Me.AbShahr = New System.Windows.Forms.RadioButton()
        Me.AbBorj = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GrpSard = New System.Windows.Forms.GroupBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.RbtnTah = New System.Windows.Forms.RadioButton()
        Me.RbtnWPain = New System.Windows.Forms.RadioButton()
        Me.RbtnWbala = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GrpComp = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CmbxWComp = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RbtnWBitz = New System.Windows.Forms.RadioButton()
        Me.RbtnWDWM = New System.Windows.Forms.RadioButton()
        Me.ShowStartPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuUnit = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.TabWCond.SuspendLayout()
        Me.GrpTAb.SuspendLayout()
        Me.GrpAb.SuspendLayout()
        Me.GrpSard.SuspendLayout()
        Me.GrpComp.SuspendLayout()
        Me.MnuUnit.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblRef
        '
        Me.LblRef.AutoSize = True
        Me.LblRef.Font = New System.Drawing.Font("B Koodak", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblRef.Location = New System.Drawing.Point(116, 30)
        Me.LblRef.Name = "LblRef"
        Me.LblRef.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblRef.Size = New System.Drawing.Size(38, 26)
        Me.LblRef.TabIndex = 0
        Me.LblRef.Text = "مبرد:"
        '
        'CmbxRef
        '
        Me.CmbxRef.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbxRef.FormattingEnabled = True
        Me.CmbxRef.Items.AddRange(New Object() {"R-22", "R-134a", "R-404A/507a"})
        Me.CmbxRef.Location = New System.Drawing.Point(12, 30)
        Me.CmbxRef.Name = "CmbxRef"
        Me.CmbxRef.Size = New System.Drawing.Size(106, 25)
        Me.CmbxRef.TabIndex = 0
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
        Me.TabCond.Location = New System.Drawing.Point(4, 37)
        Me.TabCond.Name = "TabCond"
        Me.TabCond.Padding = New System.Windows.Forms.Padding(3)
        Me.TabCond.Size = New System.Drawing.Size(608, 424)
        Me.TabCond.TabIndex = 1
        Me.TabCond.Text = "انتخاب کندانسور هوایی"
        '
        'BtnCRet
        '
        Me.BtnCRet.Location = New System.Drawing.Point(90, 375)
        Me.BtnCRet.Name = "BtnCRet"
        Me.BtnCRet.Size = New System.Drawing.Size(140, 34)
        Me.BtnCRet.TabIndex = 19
        Me.BtnCRet.Text = "بازگشت به صفحه اصلی"
        Me.BtnCRet.UseVisualStyleBackColor = True
        '
        'RbtnH
        '
        Me.RbtnH.AutoSize = True
        Me.RbtnH.Location = New System.Drawing.Point(366, 377)
        Me.RbtnH.Margin = New System.Windows.Forms.Padding(0)
        Me.RbtnH.Name = "RbtnH"
        Me.RbtnH.Size = New System.Drawing.Size(104, 32)
        Me.RbtnH.TabIndex = 8
        Me.RbtnH.Text = "کندانسور افقی"
        Me.RbtnH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RbtnH.UseVisualStyleBackColor = True
        '
        'RbtnS
        '
        Me.RbtnS.AutoSize = True
        Me.RbtnS.Checked = True
        Me.RbtnS.Location = New System.Drawing.Point(473, 377)
        Me.RbtnS.Margin = New System.Windows.Forms.Padding(0)
        Me.RbtnS.Name = "RbtnS"
        Me.RbtnS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RbtnS.Size = New System.Drawing.Size(120, 32)
        Me.RbtnS.TabIndex = 7
        Me.RbtnS.TabStop = True
        Me.RbtnS.Text = "کندانسور عمودی"
        Me.RbtnS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RbtnS.UseVisualStyleBackColor = True
        '
        'BtnCancel_Cond
        '
        Me.BtnCancel_Cond.Location = New System.Drawing.Point(9, 375)
        Me.BtnCancel_Cond.Name = "BtnCancel_Cond"
        Me.BtnCancel_Cond.Size = New System.Drawing.Size(74, 34)
        Me.BtnCancel_Cond.TabIndex = 6
        Me.BtnCancel_Cond.Text = "خروج"
        Me.BtnCancel_Cond.UseVisualStyleBackColor = True
        '
        'BtnCond
        '
        Me.BtnCond.Location = New System.Drawing.Point(236, 375)
        Me.BtnCond.Name = "BtnCond"
        Me.BtnCond.Size = New System.Drawing.Size(108, 34)
        Me.BtnCond.TabIndex = 5
        Me.BtnCond.Text = "انتخاب کندانسور"
        Me.BtnCond.UseVisualStyleBackColor = True
        '
        'GrpEnv_Cond
        '
        Me.GrpEnv_Cond.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.GrpEnv_Cond.Controls.Add(Me.RBtnGarm_Cond)
        Me.GrpEnv_Cond.Controls.Add(Me.RBtnMid_Cond)
        Me.GrpEnv_Cond.Controls.Add(Me.RBtnSard_Cond)
        Me.GrpEnv_Cond.Controls.Add(Me.LblEnv_Cond)
        Me.GrpEnv_Cond.Location = New System.Drawing.Point(6, 233)
        Me.GrpEnv_Cond.Name = "GrpEnv_Cond"
        Me.GrpEnv_Cond.Size = New System.Drawing.Size(596, 131)
        Me.GrpEnv_Cond.TabIndex = 2
        Me.GrpEnv_Cond.TabStop = False
        Me.GrpEnv_Cond.Text = "دمای محیط"
        '
        'RBtnGarm_Cond
        '
        Me.RBtnGarm_Cond.AutoSize = True
        Me.RBtnGarm_Cond.Location = New System.Drawing.Point(360, 94)
        Me.RBtnGarm_Cond.Name = "RBtnGarm_Cond"
        Me.RBtnGarm_Cond.Size = New System.Drawing.Size(105, 32)
        Me.RBtnGarm_Cond.TabIndex = 3
        Me.RBtnGarm_Cond.TabStop = True
        Me.RBtnGarm_Cond.Text = "مناطق گرمسیر"
        Me.RBtnGarm_Cond.UseVisualStyleBackColor = True
        '
        'RBtnMid_Cond
        '
        Me.RBtnMid_Cond.AutoSize = True
        Me.RBtnMid_Cond.Location = New System.Drawing.Point(369, 62)
        Me.RBtnMid_Cond.Name = "RBtnMid_Cond"
        Me.RBtnMid_Cond.Size = New System.Drawing.Size(96, 32)
        Me.RBtnMid_Cond.TabIndex = 2
        Me.RBtnMid_Cond.TabStop = True
        Me.RBtnMid_Cond.Text = "مناطق معتدل"
        Me.RBtnMid_Cond.UseVisualStyleBackColor = True
        '
        'RBtnSard_Cond
        '
        Me.RBtnSard_Cond.AutoSize = True
        Me.RBtnSard_Cond.Location = New System.Drawing.Point(357, 28)
        Me.RBtnSard_Cond.Name = "RBtnSard_Cond"
        Me.RBtnSard_Cond.Size = New System.Drawing.Size(108, 32)
        Me.RBtnSard_Cond.TabIndex = 1
        Me.RBtnSard_Cond.TabStop = True
        Me.RBtnSard_Cond.Text = "مناطق سردسیر"
        Me.RBtnSard_Cond.UseVisualStyleBackColor = True
        '
        'LblEnv_Cond
        '
        Me.LblEnv_Cond.AutoSize = True
        Me.LblEnv_Cond.Location = New System.Drawing.Point(475, 31)
        Me.LblEnv_Cond.Name = "LblEnv_Cond"
        Me.LblEnv_Cond.Size = New System.Drawing.Size(115, 28)
        Me.LblEnv_Cond.TabIndex = 0
        Me.LblEnv_Cond.Text = "شرایط آب و هوایی:"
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
        Me.GrpSard_Cond.Size = New System.Drawing.Size(599, 103)
        Me.GrpSard_Cond.TabIndex = 0
        Me.GrpSard_Cond.TabStop = False
        Me.GrpSard_Cond.Text = "نوع کاربری"
        '
        'RbtnTahC
        '
        Me.RbtnTahC.AutoSize = True
        Me.RbtnTahC.Location = New System.Drawing.Point(392, 67)
        Me.RbtnTahC.Name = "RbtnTahC"
        Me.RbtnTahC.Size = New System.Drawing.Size(94, 32)
        Me.RbtnTahC.TabIndex = 3
        Me.RbtnTahC.TabStop = True
        Me.RbtnTahC.Text = "تهویه مطبوع"
        Me.RbtnTahC.UseVisualStyleBackColor = True
        '
        'RBtnPain
        '
        Me.RBtnPain.AutoSize = True
        Me.RBtnPain.Location = New System.Drawing.Point(363, 19)
        Me.RBtnPain.Name = "RBtnPain"
        Me.RBtnPain.Size = New System.Drawing.Size(123, 32)
        Me.RBtnPain.TabIndex = 2
        Me.RBtnPain.TabStop = True
        Me.RBtnPain.Text = "سردخانه زیر صفر"
        Me.RBtnPain.UseVisualStyleBackColor = True
        '
        'RBtnBala
        '
        Me.RBtnBala.AutoSize = True
        Me.RBtnBala.Location = New System.Drawing.Point(356, 43)
        Me.RBtnBala.Name = "RBtnBala"
        Me.RBtnBala.Size = New System.Drawing.Size(130, 32)
        Me.RBtnBala.TabIndex = 1
        Me.RBtnBala.TabStop = True
        Me.RBtnBala.Text = "سردخانه بالای صفر"
        Me.RBtnBala.UseVisualStyleBackColor = True
        '
        'LblApp_Cond
        '
        Me.LblApp_Cond.AutoSize = True
        Me.LblApp_Cond.Location = New System.Drawing.Point(501, 31)
        Me.LblApp_Cond.Name = "LblApp_Cond"
        Me.LblApp_Cond.Size = New System.Drawing.Size(92, 28)
        Me.LblApp_Cond.TabIndex = 0
        Me.LblApp_Cond.Text = "شرایط کارکرد:"
        '
        'GrpComp_Cond
        '
        Me.GrpComp_Cond.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GrpComp_Cond.Controls.Add(Me.CmbxCompMdl_Cond)
        Me.GrpComp_Cond.Controls.Add(Me.LblCompMdl_Cond)
        Me.GrpComp_Cond.Controls.Add(Me.LblCompTyp_Cond)
        Me.GrpComp_Cond.Controls.Add(Me.RbtnBitz_Cond)
        Me.GrpComp_Cond.Controls.Add(Me.RbtnDWM_Cond)
        Me.GrpComp_Cond.Location = New System.Drawing.Point(6, 117)
        Me.GrpComp_Cond.Name = "GrpComp_Cond"
        Me.GrpComp_Cond.Size = New System.Drawing.Size(596, 110)
        Me.GrpComp_Cond.TabIndex = 1
        Me.GrpComp_Cond.TabStop = False
        Me.GrpComp_Cond.Text = "مشخصات کمپرسور"
        '
        'CmbxCompMdl_Cond
        '
        Me.CmbxCompMdl_Cond.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CmbxCompMdl_Cond.FormattingEnabled = True
        Me.CmbxCompMdl_Cond.Location = New System.Drawing.Point(375, 68)
        Me.CmbxCompMdl_Cond.Name = "CmbxCompMdl_Cond"
        Me.CmbxCompMdl_Cond.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbxCompMdl_Cond.Size = New System.Drawing.Size(121, 25)
        Me.CmbxCompMdl_Cond.TabIndex = 4
        '
        'LblCompMdl_Cond
        '
        Me.LblCompMdl_Cond.AutoSize = True
        Me.LblCompMdl_Cond.Location = New System.Drawing.Point(502, 68)
        Me.LblCompMdl_Cond.Name = "LblCompMdl_Cond"
        Me.LblCompMdl_Cond.Size = New System.Drawing.Size(88, 28)
        Me.LblCompMdl_Cond.TabIndex = 3
        Me.LblCompMdl_Cond.Text = "مدل کمپرسور:"
        '
        'LblCompTyp_Cond
        '
        Me.LblCompTyp_Cond.AutoSize = True
        Me.LblCompTyp_Cond.Location = New System.Drawing.Point(506, 33)
        Me.LblCompTyp_Cond.Name = "LblCompTyp_Cond"
        Me.LblCompTyp_Cond.Size = New System.Drawing.Size(84, 28)
        Me.LblCompTyp_Cond.TabIndex = 2
        Me.LblCompTyp_Cond.Text = "نوع کمپرسور:"
        '
        'RbtnBitz_Cond
        '
        Me.RbtnBitz_Cond.AutoSize = True
        Me.RbtnBitz_Cond.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RbtnBitz_Cond.Location = New System.Drawing.Point(301, 33)
        Me.RbtnBitz_Cond.Name = "RbtnBitz_Cond"
        Me.RbtnBitz_Cond.Size = New System.Drawing.Size(67, 23)
        Me.RbtnBitz_Cond.TabIndex = 1
        Me.RbtnBitz_Cond.TabStop = True
        Me.RbtnBitz_Cond.Text = "Bitzer"
        Me.RbtnBitz_Cond.UseVisualStyleBackColor = True
        '
        'RbtnDWM_Cond
        '
        Me.RbtnDWM_Cond.AutoSize = True
        Me.RbtnDWM_Cond.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RbtnDWM_Cond.Location = New System.Drawing.Point(395, 33)
        Me.RbtnDWM_Cond.Name = "RbtnDWM_Cond"
        Me.RbtnDWM_Cond.Size = New System.Drawing.Size(70, 23)
        Me.RbtnDWM_Cond.TabIndex = 0
        Me.RbtnDWM_Cond.TabStop = True
        Me.RbtnDWM_Cond.Text = "DWM"
        Me.RbtnDWM_Cond.UseVisualStyleBackColor = True
        '
        'TabEvap
        '
        Me.TabEvap.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TabEvap.Controls.Add(Me.BtnERet)
        Me.TabEvap.Controls.Add(Me.LblEvapNo_Evap)
        Me.TabEvap.Controls.Add(Me.CmbxEvapNo_Evap)
        Me.TabEvap.Controls.Add(Me.BtnCancel_Evap)
        Me.TabEvap.Controls.Add(Me.BtnEvap_Evap)
        Me.TabEvap.Controls.Add(Me.GrpEnv_Evap)
        Me.TabEvap.Controls.Add(Me.GrpSard_Evap)
        Me.TabEvap.Controls.Add(Me.GrpComp_Evap)
        Me.TabEvap.Font = New System.Drawing.Font("B Yekan", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TabEvap.Location = New System.Drawing.Point(4, 37)
        Me.TabEvap.Name = "TabEvap"
        Me.TabEvap.Padding = New System.Windows.Forms.Padding(3)
        Me.TabEvap.Size = New System.Drawing.Size(608, 424)
        Me.TabEvap.TabIndex = 0
        Me.TabEvap.Text = "انتخاب اواپراتور"
        '
        'BtnERet
        '
        Me.BtnERet.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnERet.Location = New System.Drawing.Point(90, 386)
        Me.BtnERet.Name = "BtnERet"
        Me.BtnERet.Size = New System.Drawing.Size(140, 34)
        Me.BtnERet.TabIndex = 19
        Me.BtnERet.Text = "بازگشت به صفحه اصلی"
        Me.BtnERet.UseVisualStyleBackColor = True
        '
        'LblEvapNo_Evap
        '
        Me.LblEvapNo_Evap.AutoSize = True
        Me.LblEvapNo_Evap.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblEvapNo_Evap.Location = New System.Drawing.Point(501, 388)
        Me.LblEvapNo_Evap.Name = "LblEvapNo_Evap"
        Me.LblEvapNo_Evap.Size = New System.Drawing.Size(91, 28)
        Me.LblEvapNo_Evap.TabIndex = 20
        Me.LblEvapNo_Evap.Text = "تعداد اواپراتور:"
        '
        'CmbxEvapNo_Evap
        '
        Me.CmbxEvapNo_Evap.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CmbxEvapNo_Evap.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.CmbxEvapNo_Evap.Location = New System.Drawing.Point(441, 388)
        Me.CmbxEvapNo_Evap.Name = "CmbxEvapNo_Evap"
        Me.CmbxEvapNo_Evap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbxEvapNo_Evap.Size = New System.Drawing.Size(54, 25)
        Me.CmbxEvapNo_Evap.TabIndex = 4
        '
        'BtnCancel_Evap
        '
        Me.BtnCancel_Evap.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnCancel_Evap.Location = New System.Drawing.Point(9, 386)
        Me.BtnCancel_Evap.Name = "BtnCancel_Evap"
        Me.BtnCancel_Evap.Size = New System.Drawing.Size(74, 34)
        Me.BtnCancel_Evap.TabIndex = 6
        Me.BtnCancel_Evap.Text = "خروج"
        Me.BtnCancel_Evap.UseVisualStyleBackColor = True
        '
        'BtnEvap_Evap
        '
        Me.BtnEvap_Evap.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnEvap_Evap.Location = New System.Drawing.Point(236, 386)
        Me.BtnEvap_Evap.Name = "BtnEvap_Evap"
        Me.BtnEvap_Evap.Size = New System.Drawing.Size(108, 34)
        Me.BtnEvap_Evap.TabIndex = 5
        Me.BtnEvap_Evap.Text = "انتخاب اواپراتور"
        Me.BtnEvap_Evap.UseVisualStyleBackColor = True
        '
        'GrpEnv_Evap
        '
        Me.GrpEnv_Evap.BackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(152, Byte), Integer))
        Me.GrpEnv_Evap.Controls.Add(Me.RBtnGarm)
        Me.GrpEnv_Evap.Controls.Add(Me.RBtnMid)
        Me.GrpEnv_Evap.Controls.Add(Me.RBtnSard)
        Me.GrpEnv_Evap.Controls.Add(Me.LblEnv_Evap)
        Me.GrpEnv_Evap.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GrpEnv_Evap.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.GrpEnv_Evap.Location = New System.Drawing.Point(6, 271)
        Me.GrpEnv_Evap.Name = "GrpEnv_Evap"
        Me.GrpEnv_Evap.Size = New System.Drawing.Size(596, 112)
        Me.GrpEnv_Evap.TabIndex = 3
        Me.GrpEnv_Evap.TabStop = False
        Me.GrpEnv_Evap.Text = "دمای محیط"
        '
        'RBtnGarm
        '
        Me.RBtnGarm.AutoSize = True
        Me.RBtnGarm.Cursor = System.Windows.Forms.Cursors.Default
        Me.RBtnGarm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtnGarm.Location = New System.Drawing.Point(335, 72)
        Me.RBtnGarm.Name = "RBtnGarm"
        Me.RBtnGarm.Size = New System.Drawing.Size(105, 32)
        Me.RBtnGarm.TabIndex = 3
        Me.RBtnGarm.TabStop = True
        Me.RBtnGarm.Text = "مناطق گرمسیر"
        Me.RBtnGarm.UseVisualStyleBackColor = True
        '
        'RBtnMid
        '
        Me.RBtnMid.AutoSize = True
        Me.RBtnMid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtnMid.Location = New System.Drawing.Point(344, 49)
        Me.RBtnMid.Name = "RBtnMid"
        Me.RBtnMid.Size = New System.Drawing.Size(96, 32)
        Me.RBtnMid.TabIndex = 2
        Me.RBtnMid.TabStop = True
        Me.RBtnMid.Text = "مناطق معتدل"
        Me.RBtnMid.UseVisualStyleBackColor = True
        '
        'RBtnSard
        '
        Me.RBtnSard.AutoSize = True
        Me.RBtnSard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtnSard.Location = New System.Drawing.Point(332, 27)
        Me.RBtnSard.Name = "RBtnSard"
        Me.RBtnSard.Size = New System.Drawing.Size(108, 32)
        Me.RBtnSard.TabIndex = 1
        Me.RBtnSard.TabStop = True
        Me.RBtnSard.Text = "مناطق سردسیر"
        Me.RBtnSard.UseVisualStyleBackColor = True
        '
        'LblEnv_Evap
        '
        Me.LblEnv_Evap.AutoSize = True
        Me.LblEnv_Evap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblEnv_Evap.Location = New System.Drawing.Point(468, 31)
        Me.LblEnv_Evap.Name = "LblEnv_Evap"
        Me.LblEnv_Evap.Size = New System.Drawing.Size(115, 28)
        Me.LblEnv_Evap.TabIndex = 0
        Me.LblEnv_Evap.Text = "شرایط آب و هوایی:"
        '
        'GrpSard_Evap
        '
        Me.GrpSard_Evap.BackColor = System.Drawing.Color.LemonChiffon
        Me.GrpSard_Evap.Controls.Add(Me.RBtnPish)
        Me.GrpSard_Evap.Controls.Add(Me.RBtnMee)
        Me.GrpSard_Evap.Controls.Add(Me.Lbl4)
        Me.GrpSard_Evap.Controls.Add(Me.Lbl2)
        Me.GrpSard_Evap.Controls.Add(Me.Lbl1)
        Me.GrpSard_Evap.Controls.Add(Me.RBtnTun)
        Me.GrpSard_Evap.Controls.Add(Me.RBtnIce)
        Me.GrpSard_Evap.Controls.Add(Me.RBtnDai)
        Me.GrpSard_Evap.Controls.Add(Me.RBtnFru)
        Me.GrpSard_Evap.Controls.Add(Me.LbLApp_Evap)
        Me.GrpSard_Evap.Controls.Add(Me.Lbl3)
        Me.GrpSard_Evap.Controls.Add(Me.PicCadr)
        Me.GrpSard_Evap.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GrpSard_Evap.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.GrpSard_Evap.Location = New System.Drawing.Point(6, 0)
        Me.GrpSard_Evap.Name = "GrpSard_Evap"
        Me.GrpSard_Evap.Size = New System.Drawing.Size(596, 185)
        Me.GrpSard_Evap.TabIndex = 1
        Me.GrpSard_Evap.TabStop = False
        Me.GrpSard_Evap.Text = "نوع سردخانه"
        '
        'RBtnPish
        '
        Me.RBtnPish.AutoSize = True
        Me.RBtnPish.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RBtnPish.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RBtnPish.Location = New System.Drawing.Point(435, 73)
        Me.RBtnPish.Name = "RBtnPish"
        Me.RBtnPish.Size = New System.Drawing.Size(103, 32)
        Me.RBtnPish.TabIndex = 5
        Me.RBtnPish.TabStop = True
        Me.RBtnPish.Text = "پیش سرد کن"
        Me.RBtnPish.UseVisualStyleBackColor = True
        '
        'RBtnMee
        '
        Me.RBtnMee.AutoSize = True
        Me.RBtnMee.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RBtnMee.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtnMee.Location = New System.Drawing.Point(372, 99)
        Me.RBtnMee.Name = "RBtnMee"
        Me.RBtnMee.Size = New System.Drawing.Size(166, 32)
        Me.RBtnMee.TabIndex = 3
        Me.RBtnMee.TabStop = True
        Me.RBtnMee.Text = "سردخانه نگه داری گوشت"
        Me.RBtnMee.UseVisualStyleBackColor = True
        '
        'Lbl4
        '
        Me.Lbl4.Font = New System.Drawing.Font("B Lotus", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Lbl4.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Lbl4.Location = New System.Drawing.Point(241, 124)
        Me.Lbl4.Name = "Lbl4"
        Me.Lbl4.Size = New System.Drawing.Size(94, 28)
        Me.Lbl4.TabIndex = 8
        '
        'Lbl2
        '
        Me.Lbl2.Font = New System.Drawing.Font("B Lotus", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Lbl2.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Lbl2.Location = New System.Drawing.Point(201, 92)
        Me.Lbl2.Name = "Lbl2"
        Me.Lbl2.Size = New System.Drawing.Size(134, 32)
        Me.Lbl2.TabIndex = 7
        '
        'Lbl1
        '
        Me.Lbl1.Font = New System.Drawing.Font("B Lotus", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Lbl1.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Lbl1.Location = New System.Drawing.Point(17, 34)
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.Size = New System.Drawing.Size(321, 58)
        Me.Lbl1.TabIndex = 6
        Me.Lbl1.UseCompatibleTextRendering = True
        '
        'RBtnTun
        '
        Me.RBtnTun.AutoSize = True
        Me.RBtnTun.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RBtnTun.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtnTun.Location = New System.Drawing.Point(448, 150)
        Me.RBtnTun.Name = "RBtnTun"
        Me.RBtnTun.Size = New System.Drawing.Size(90, 32)
        Me.RBtnTun.TabIndex = 6
        Me.RBtnTun.TabStop = True
        Me.RBtnTun.Text = "تونل انجماد"
        Me.RBtnTun.UseVisualStyleBackColor = True
        '
        'RBtnIce
        '
        Me.RBtnIce.AutoSize = True
        Me.RBtnIce.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RBtnIce.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtnIce.Location = New System.Drawing.Point(377, 124)
        Me.RBtnIce.Name = "RBtnIce"
        Me.RBtnIce.Size = New System.Drawing.Size(161, 32)
        Me.RBtnIce.TabIndex = 4
        Me.RBtnIce.TabStop = True
        Me.RBtnIce.Text = "سردخانه نگه داری بستنی"
        Me.RBtnIce.UseVisualStyleBackColor = True
        '
        'RBtnDai
        '
        Me.RBtnDai.AutoSize = True
        Me.RBtnDai.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RBtnDai.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtnDai.Location = New System.Drawing.Point(376, 47)
        Me.RBtnDai.Name = "RBtnDai"
        Me.RBtnDai.Size = New System.Drawing.Size(162, 32)
        Me.RBtnDai.TabIndex = 2
        Me.RBtnDai.TabStop = True
        Me.RBtnDai.Text = "سردخانه نگه داری لبنیات"
        Me.RBtnDai.UseVisualStyleBackColor = True
        '
        'RBtnFru
        '
        Me.RBtnFru.AutoSize = True
        Me.RBtnFru.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RBtnFru.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtnFru.Location = New System.Drawing.Point(383, 22)
        Me.RBtnFru.Name = "RBtnFru"
        Me.RBtnFru.Size = New System.Drawing.Size(155, 32)
        Me.RBtnFru.TabIndex = 1
        Me.RBtnFru.TabStop = True
        Me.RBtnFru.Text = "سردخانه نگه داری میوه "
        Me.RBtnFru.UseVisualStyleBackColor = True
        '
        'LbLApp_Evap
        '
        Me.LbLApp_Evap.AutoSize = True
        Me.LbLApp_Evap.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LbLApp_Evap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LbLApp_Evap.Location = New System.Drawing.Point(533, 25)
        Me.LbLApp_Evap.Name = "LbLApp_Evap"
        Me.LbLApp_Evap.Size = New System.Drawing.Size(53, 28)
        Me.LbLApp_Evap.TabIndex = 0
        Me.LbLApp_Evap.Text = "کاربرد: "
        '
        'Lbl3
        '
        Me.Lbl3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Lbl3.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Lbl3.Location = New System.Drawing.Point(96, 122)
        Me.Lbl3.Name = "Lbl3"
        Me.Lbl3.Size = New System.Drawing.Size(148, 30)
        Me.Lbl3.TabIndex = 9
        Me.Lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PicCadr
        '
        Me.PicCadr.Image = My.Resources.Resources.tunel
        Me.PicCadr.Location = New System.Drawing.Point(3, 17)
        Me.PicCadr.Name = "PicCadr"
        Me.PicCadr.Size = New System.Drawing.Size(372, 161)
        Me.PicCadr.TabIndex = 11
        Me.PicCadr.TabStop = False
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
        Me.GrpComp_Evap.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GrpComp_Evap.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.GrpComp_Evap.Location = New System.Drawing.Point(6, 186)
        Me.GrpComp_Evap.Name = "GrpComp_Evap"
        Me.GrpComp_Evap.Size = New System.Drawing.Size(596, 83)
        Me.GrpComp_Evap.TabIndex = 2
        Me.GrpComp_Evap.TabStop = False
        Me.GrpComp_Evap.Text = "مشخصات کمپرسور"
        '
        'CmbxCmpNo
        '
        Me.CmbxCmpNo.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CmbxCmpNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmbxCmpNo.FormattingEnabled = True
        Me.CmbxCmpNo.Items.AddRange(New Object() {"1", "2", "3"})
        Me.CmbxCmpNo.Location = New System.Drawing.Point(177, 47)
        Me.CmbxCmpNo.Name = "CmbxCmpNo"
        Me.CmbxCmpNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbxCmpNo.Size = New System.Drawing.Size(59, 25)
        Me.CmbxCmpNo.TabIndex = 6
        '
        'LblCompNo
        '
        Me.LblCompNo.AutoSize = True
        Me.LblCompNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCompNo.Location = New System.Drawing.Point(242, 47)
        Me.LblCompNo.Name = "LblCompNo"
        Me.LblCompNo.Size = New System.Drawing.Size(95, 28)
        Me.LblCompNo.TabIndex = 5
        Me.LblCompNo.Text = "تعداد کمپرسور:"
        '
        'CmbxCmpMdl_Evap
        '
        Me.CmbxCmpMdl_Evap.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbxCmpMdl_Evap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmbxCmpMdl_Evap.FormattingEnabled = True
        Me.CmbxCmpMdl_Evap.Items.AddRange(New Object() {"R-22", "R-134a", "R-404a/507a"})
        Me.CmbxCmpMdl_Evap.Location = New System.Drawing.Point(344, 48)
        Me.CmbxCmpMdl_Evap.Name = "CmbxCmpMdl_Evap"
        Me.CmbxCmpMdl_Evap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbxCmpMdl_Evap.Size = New System.Drawing.Size(123, 25)
        Me.CmbxCmpMdl_Evap.TabIndex = 4
        '
        'LblCompMdl_Evap
        '
        Me.LblCompMdl_Evap.AutoSize = True
        Me.LblCompMdl_Evap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCompMdl_Evap.Location = New System.Drawing.Point(495, 47)
        Me.LblCompMdl_Evap.Name = "LblCompMdl_Evap"
        Me.LblCompMdl_Evap.Size = New System.Drawing.Size(88, 28)
        Me.LblCompMdl_Evap.TabIndex = 3
        Me.LblCompMdl_Evap.Text = "مدل کمپرسور:"
        '
        'RBtnBitzer_Evap
        '
        Me.RBtnBitzer_Evap.AutoSize = True
        Me.RBtnBitzer_Evap.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RBtnBitzer_Evap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtnBitzer_Evap.Location = New System.Drawing.Point(265, 21)
        Me.RBtnBitzer_Evap.Name = "RBtnBitzer_Evap"
        Me.RBtnBitzer_Evap.Size = New System.Drawing.Size(67, 23)
        Me.RBtnBitzer_Evap.TabIndex = 2
        Me.RBtnBitzer_Evap.TabStop = True
        Me.RBtnBitzer_Evap.Text = "Bitzer"
        Me.RBtnBitzer_Evap.UseVisualStyleBackColor = True
        '
        'RBtnDWM_Evap
        '
        Me.RBtnDWM_Evap.AutoSize = True
        Me.RBtnDWM_Evap.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RBtnDWM_Evap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtnDWM_Evap.Location = New System.Drawing.Point(391, 21)
        Me.RBtnDWM_Evap.Name = "RBtnDWM_Evap"
        Me.RBtnDWM_Evap.Size = New System.Drawing.Size(70, 23)
        Me.RBtnDWM_Evap.TabIndex = 1
        Me.RBtnDWM_Evap.TabStop = True
        Me.RBtnDWM_Evap.Text = "DWM"
        Me.RBtnDWM_Evap.UseVisualStyleBackColor = True
        '
        'LblCompTyp_Evap
        '
        Me.LblCompTyp_Evap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCompTyp_Evap.Location = New System.Drawing.Point(493, 21)
        Me.LblCompTyp_Evap.Name = "LblCompTyp_Evap"
        Me.LblCompTyp_Evap.Size = New System.Drawing.Size(90, 31)
        Me.LblCompTyp_Evap.TabIndex = 0
        Me.LblCompTyp_Evap.Text = "نوع کمپرسور: "
        '
        'Tab
        '
        Me.Tab.Controls.Add(Me.TabEvap)
        Me.Tab.Controls.Add(Me.TabCond)
        Me.Tab.Controls.Add(Me.TabWCond)
        Me.Tab.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Tab.Location = New System.Drawing.Point(2, 26)
        Me.Tab.Name = "Tab"
        Me.Tab.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Tab.RightToLeftLayout = True
        Me.Tab.SelectedIndex = 0
        Me.Tab.Size = New System.Drawing.Size(616, 465)
        Me.Tab.TabIndex = 0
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
        Me.TabWCond.Location = New System.Drawing.Point(4, 37)
        Me.TabWCond.Name = "TabWCond"
        Me.TabWCond.Size = New System.Drawing.Size(608, 424)
        Me.TabWCond.TabIndex = 2
        Me.TabWCond.Text = "انتخاب کندانسور آبی"
        '
        'BtnWRet
        '
        Me.BtnWRet.Location = New System.Drawing.Point(90, 383)
        Me.BtnWRet.Name = "BtnWRet"
        Me.BtnWRet.Size = New System.Drawing.Size(140, 34)
        Me.BtnWRet.TabIndex = 18
        Me.BtnWRet.Text = "بازگشت به صفحه اصلی"
        Me.BtnWRet.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(524, 386)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 28)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "جنس پوسته:"
        '
        'GrpTAb
        '
        Me.GrpTAb.BackColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrpTAb.Controls.Add(Me.TextBox5)
        Me.GrpTAb.Controls.Add(Me.TextBox4)
        Me.GrpTAb.Controls.Add(Me.LBHava)
        Me.GrpTAb.Controls.Add(Me.CmbxTAb)
        Me.GrpTAb.Controls.Add(Me.Label6)
        Me.GrpTAb.Controls.Add(Me.Label1)
        Me.GrpTAb.Location = New System.Drawing.Point(8, 249)
        Me.GrpTAb.Name = "GrpTAb"
        Me.GrpTAb.Size = New System.Drawing.Size(594, 130)
        Me.GrpTAb.TabIndex = 16
        Me.GrpTAb.TabStop = False
        Me.GrpTAb.Text = "دمای آب"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Location = New System.Drawing.Point(421, 86)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(163, 28)
        Me.TextBox5.TabIndex = 11
        Me.TextBox5.Text = "دمای آب ورودی به کندانسور:"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Location = New System.Drawing.Point(475, 33)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(107, 28)
        Me.TextBox4.TabIndex = 10
        Me.TextBox4.Text = "شرایط آب و هوایی:"
        '
        'LBHava
        '
        Me.LBHava.CheckOnClick = True
        Me.LBHava.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LBHava.Items.AddRange(New Object() {"- مناطق سردسیر: نواحی کوهستانی (مانند استان های غرب و شمال غربی ایران)", "- مناطق معتدل خشک: نواحی با دمای هوای متوسط و رطویت پایین (مانند تهران)", "- مناطق معتدل مرطوب: نواحی کوهپایه ای نزدیک به دریا (مانند استان های شمالی ایران)", "- مناطق گرم و خشک: نواحی کویری با دمای بالا و رطوبت پایین (مانند نواحی مرکزی ایران)", "- مناطق گرم و مرطوب: نواحی گرمسیری با دما و رطوبت بالا (مانند استان های جنوب شرقی " & _
                "ایران)", "- مناطق گرم و بسیار مرطوب: نواحی گرمسیر مجاور دریا (مانند بندر عباس و جزایر جنوبی ایران)"})
        Me.LBHava.Location = New System.Drawing.Point(4, 21)
        Me.LBHava.Name = "LBHava"
        Me.LBHava.Size = New System.Drawing.Size(470, 52)
        Me.LBHava.TabIndex = 9
        '
        'CmbxTAb
        '
        Me.CmbxTAb.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CmbxTAb.FormattingEnabled = True
        Me.CmbxTAb.Location = New System.Drawing.Point(332, 87)
        Me.CmbxTAb.Name = "CmbxTAb"
        Me.CmbxTAb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbxTAb.Size = New System.Drawing.Size(72, 27)
        Me.CmbxTAb.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(473, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(0, 28)
        Me.Label6.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(421, 87)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 28)
        Me.Label1.TabIndex = 0
        '
        'RbtnSteel
        '
        Me.RbtnSteel.AutoSize = True
        Me.RbtnSteel.Location = New System.Drawing.Point(357, 384)
        Me.RbtnSteel.Name = "RbtnSteel"
        Me.RbtnSteel.Size = New System.Drawing.Size(106, 32)
        Me.RbtnSteel.TabIndex = 15
        Me.RbtnSteel.Text = "استیل ضدزنگ"
        Me.RbtnSteel.UseVisualStyleBackColor = True
        '
        'RbtnAhan
        '
        Me.RbtnAhan.AutoSize = True
        Me.RbtnAhan.Checked = True
        Me.RbtnAhan.Location = New System.Drawing.Point(467, 384)
        Me.RbtnAhan.Name = "RbtnAhan"
        Me.RbtnAhan.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RbtnAhan.Size = New System.Drawing.Size(54, 32)
        Me.RbtnAhan.TabIndex = 14
        Me.RbtnAhan.TabStop = True
        Me.RbtnAhan.Text = "آهن"
        Me.RbtnAhan.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.Location = New System.Drawing.Point(9, 383)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(74, 34)
        Me.BtnExit.TabIndex = 13
        Me.BtnExit.Text = "خروج"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'BtnWCond
        '
        Me.BtnWCond.Location = New System.Drawing.Point(236, 383)
        Me.BtnWCond.Name = "BtnWCond"
        Me.BtnWCond.Size = New System.Drawing.Size(108, 34)
        Me.BtnWCond.TabIndex = 12
        Me.BtnWCond.Text = "انتخاب کندانسور"
        Me.BtnWCond.UseVisualStyleBackColor = True
        '
        'GrpAb
        '
        Me.GrpAb.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrpAb.Controls.Add(Me.TextBox3)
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
        Me.GrpAb.Text = "کیفیت آب"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Location = New System.Drawing.Point(475, 30)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(103, 28)
        Me.TextBox3.TabIndex = 6
        Me.TextBox3.Text = "کیفیت آب ورودی:"
        '
        'AbDarya
        '
        Me.AbDarya.AutoSize = True
        Me.AbDarya.Location = New System.Drawing.Point(213, 29)
        Me.AbDarya.Name = "AbDarya"
        Me.AbDarya.Size = New System.Drawing.Size(73, 32)
        Me.AbDarya.TabIndex = 5
        Me.AbDarya.TabStop = True
        Me.AbDarya.Text = "آب دریا"
        Me.AbDarya.UseVisualStyleBackColor = True
        '
        'AbSakht
        '
        Me.AbSakht.AutoSize = True
        Me.AbSakht.Location = New System.Drawing.Point(16, 60)
        Me.AbSakht.Name = "AbSakht"
        Me.AbSakht.Size = New System.Drawing.Size(270, 32)
        Me.AbSakht.TabIndex = 4
        Me.AbSakht.TabStop = True
        Me.AbSakht.Text = "آب سخت (آبهای گل آلود، آهکی، آب چاه ...)"
        Me.AbSakht.UseVisualStyleBackColor = True
        '
        'AbRud
        '
        Me.AbRud.AutoSize = True
        Me.AbRud.Location = New System.Drawing.Point(41, 29)
        Me.AbRud.Name = "AbRud"
        Me.AbRud.Size = New System.Drawing.Size(93, 32)
        Me.AbRud.TabIndex = 3
        Me.AbRud.TabStop = True
        Me.AbRud.Text = "آب رودخانه"
        Me.AbRud.UseVisualStyleBackColor = True
        '
        'AbShahr
        '
        Me.AbShahr.AutoSize = True
        Me.AbShahr.Location = New System.Drawing.Point(366, 60)
        Me.AbShahr.Name = "AbShahr"
        Me.AbShahr.Size = New System.Drawing.Size(76, 32)
        Me.AbShahr.TabIndex = 2
        Me.AbShahr.TabStop = True
        Me.AbShahr.Text = "آب شهر"
        Me.AbShahr.UseVisualStyleBackColor = True
        '
        'AbBorj
        '
        Me.AbBorj.AutoSize = True
        Me.AbBorj.Location = New System.Drawing.Point(320, 29)
        Me.AbBorj.Name = "AbBorj"
        Me.AbBorj.Size = New System.Drawing.Size(124, 32)
        Me.AbBorj.TabIndex = 1
        Me.AbBorj.TabStop = True
        Me.AbBorj.Text = "آب برج خنک کن"
        Me.AbBorj.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(475, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 28)
        Me.Label2.TabIndex = 0
        '
        'GrpSard
        '
        Me.GrpSard.BackColor = System.Drawing.Color.AliceBlue
        Me.GrpSard.Controls.Add(Me.TextBox6)
        Me.GrpSard.Controls.Add(Me.RbtnTah)
        Me.GrpSard.Controls.Add(Me.RbtnWPain)
        Me.GrpSard.Controls.Add(Me.RbtnWbala)
        Me.GrpSard.Controls.Add(Me.Label3)
        Me.GrpSard.Location = New System.Drawing.Point(309, 12)
        Me.GrpSard.Name = "GrpSard"
        Me.GrpSard.Size = New System.Drawing.Size(295, 127)
        Me.GrpSard.TabIndex = 9
        Me.GrpSard.TabStop = False
        Me.GrpSard.Text = "نوع کاربری"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Location = New System.Drawing.Point(197, 30)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(86, 28)
        Me.TextBox6.TabIndex = 4
        Me.TextBox6.Text = "شرایط کارکرد:"
        '
        'RbtnTah
        '
        Me.RbtnTah.AutoSize = True
        Me.RbtnTah.Location = New System.Drawing.Point(96, 26)
        Me.RbtnTah.Name = "RbtnTah"
        Me.RbtnTah.Size = New System.Drawing.Size(94, 32)
        Me.RbtnTah.TabIndex = 3
        Me.RbtnTah.TabStop = True
        Me.RbtnTah.Text = "تهویه مطبوع"
        Me.RbtnTah.UseVisualStyleBackColor = True
        '
        'RbtnWPain
        '
        Me.RbtnWPain.AutoSize = True
        Me.RbtnWPain.Location = New System.Drawing.Point(67, 86)
        Me.RbtnWPain.Name = "RbtnWPain"
        Me.RbtnWPain.Size = New System.Drawing.Size(123, 32)
        Me.RbtnWPain.TabIndex = 2
        Me.RbtnWPain.TabStop = True
        Me.RbtnWPain.Text = "سردخانه زیر صفر"
        Me.RbtnWPain.UseVisualStyleBackColor = True
        '
        'RbtnWbala
        '
        Me.RbtnWbala.AutoSize = True
        Me.RbtnWbala.Location = New System.Drawing.Point(60, 56)
        Me.RbtnWbala.Name = "RbtnWbala"
        Me.RbtnWbala.Size = New System.Drawing.Size(130, 32)
        Me.RbtnWbala.TabIndex = 1
        Me.RbtnWbala.TabStop = True
        Me.RbtnWbala.Text = "سردخانه بالای صفر"
        Me.RbtnWbala.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(196, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 28)
        Me.Label3.TabIndex = 0
        '
        'GrpComp
        '
        Me.GrpComp.BackColor = System.Drawing.Color.AliceBlue
        Me.GrpComp.Controls.Add(Me.TextBox2)
        Me.GrpComp.Controls.Add(Me.TextBox1)
        Me.GrpComp.Controls.Add(Me.Label5)
        Me.GrpComp.Controls.Add(Me.CmbxWComp)
        Me.GrpComp.Controls.Add(Me.Label4)
        Me.GrpComp.Controls.Add(Me.RbtnWBitz)
        Me.GrpComp.Controls.Add(Me.RbtnWDWM)
        Me.GrpComp.Location = New System.Drawing.Point(8, 12)
        Me.GrpComp.Name = "GrpComp"
        Me.GrpComp.Size = New System.Drawing.Size(295, 127)
        Me.GrpComp.TabIndex = 10
        Me.GrpComp.TabStop = False
        Me.GrpComp.Text = "مشخصات کمپرسور"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Location = New System.Drawing.Point(198, 83)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(82, 28)
        Me.TextBox2.TabIndex = 8
        Me.TextBox2.Text = "مدل کمپرسور:"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(180, 42)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(100, 28)
        Me.TextBox1.TabIndex = 7
        Me.TextBox1.Text = "نوع کمپرسور:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(197, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 28)
        Me.Label5.TabIndex = 5
        '
        'CmbxWComp
        '
        Me.CmbxWComp.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CmbxWComp.FormattingEnabled = True
        Me.CmbxWComp.Location = New System.Drawing.Point(74, 84)
        Me.CmbxWComp.Name = "CmbxWComp"
        Me.CmbxWComp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbxWComp.Size = New System.Drawing.Size(121, 25)
        Me.CmbxWComp.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(201, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 28)
        Me.Label4.TabIndex = 3
        '
        'RbtnWBitz
        '
        Me.RbtnWBitz.AutoSize = True
        Me.RbtnWBitz.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RbtnWBitz.Location = New System.Drawing.Point(21, 44)
        Me.RbtnWBitz.Name = "RbtnWBitz"
        Me.RbtnWBitz.Size = New System.Drawing.Size(67, 23)
        Me.RbtnWBitz.TabIndex = 1
        Me.RbtnWBitz.TabStop = True
        Me.RbtnWBitz.Text = "Bitzer"
        Me.RbtnWBitz.UseVisualStyleBackColor = True
        '
        'RbtnWDWM
        '
        Me.RbtnWDWM.AutoSize = True
        Me.RbtnWDWM.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RbtnWDWM.Location = New System.Drawing.Point(104, 44)
        Me.RbtnWDWM.Name = "RbtnWDWM"
        Me.RbtnWDWM.Size = New System.Drawing.Size(70, 23)
        Me.RbtnWDWM.TabIndex = 0
        Me.RbtnWDWM.TabStop = True
        Me.RbtnWDWM.Text = "DWM"
        Me.RbtnWDWM.UseVisualStyleBackColor = True
        '
        'ShowStartPageToolStripMenuItem
        '
        Me.ShowStartPageToolStripMenuItem.Name = "ShowStartPageToolStripMenuItem"
        Me.ShowStartPageToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ShowStartPageToolStripMenuItem.Text = "Show Start Page"
        '
        'ClientInformationToolStripMenuItem
        '
        Me.ClientInformationToolStripMenuItem.Name = "ClientInformationToolStripMenuItem"
        Me.ClientInformationToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ClientInformationToolStripMenuItem.Text = "Client Information"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(108, 22)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'MnuUnit
        '
        Me.MnuUnit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MnuUnit.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem6})
        Me.MnuUnit.Location = New System.Drawing.Point(0, 0)
        Me.MnuUnit.Name = "MnuUnit"
        Me.MnuUnit.Size = New System.Drawing.Size(622, 24)
        Me.MnuUnit.TabIndex = 152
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
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem7.Text = "Help"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripMenuItem8.Text = "About"
        '
        'FrmUnit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(622, 493)
        Me.Controls.Add(Me.MnuUnit)
        Me.Controls.Add(Me.CmbxRef)
        Me.Controls.Add(Me.LblRef)
        Me.Controls.Add(Me.Tab)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmUnit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Unit Selection"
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
        Me.MnuUnit.ResumeLayout(False)
        Me.MnuUnit.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
