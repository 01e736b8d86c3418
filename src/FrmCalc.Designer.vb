Partial Class FrmCalc
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCalc))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.CmbxEkW = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.RbtnA = New System.Windows.Forms.RadioButton()
        Me.RbtnE = New System.Windows.Forms.RadioButton()
        Me.RbtnT = New System.Windows.Forms.RadioButton()
        Me.RbtnF = New System.Windows.Forms.RadioButton()
        Me.LblCapEvap = New System.Windows.Forms.Label()
        Me.LblTEvap = New System.Windows.Forms.Label()
        Me.LblDTEvap = New System.Windows.Forms.Label()
        Me.BtnEvap = New System.Windows.Forms.Button()
        Me.TxtTEvap = New System.Windows.Forms.TextBox()
        Me.TxtCapEvap = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtDTEvap = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BtnEnt = New System.Windows.Forms.Button()
        Me.RbtnH = New System.Windows.Forms.RadioButton()
        Me.RbtnS = New System.Windows.Forms.RadioButton()
        Me.BtnCond = New System.Windows.Forms.Button()
        Me.LblDTCond = New System.Windows.Forms.Label()
        Me.LblCapCond = New System.Windows.Forms.Label()
        Me.TxtCapCond = New System.Windows.Forms.TextBox()
        Me.TxtDTCond = New System.Windows.Forms.TextBox()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.CmbxRef = New System.Windows.Forms.ComboBox()
        Me.LblRef = New System.Windows.Forms.Label()
        Me.MnuCalc = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowStartPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PnlCond = New System.Windows.Forms.Panel()
        Me.CmbxCkW = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PnlWCond = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CmbxWkW = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RbtnSteel = New System.Windows.Forms.RadioButton()
        Me.RbtnAhan = New System.Windows.Forms.RadioButton()
        Me.BtnWCond = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.AbBorj = New System.Windows.Forms.RadioButton()
        Me.AbShahr = New System.Windows.Forms.RadioButton()
        Me.AbDarya = New System.Windows.Forms.RadioButton()
        Me.AbRud = New System.Windows.Forms.RadioButton()
        Me.AbSakht = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtTAb = New System.Windows.Forms.TextBox()
        Me.TxtWCap = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BtnRet = New System.Windows.Forms.Button()
        Me.Cond = New System.Windows.Forms.Button()
        Me.WCond = New System.Windows.Forms.Button()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MnuCalc.SuspendLayout()
        Me.PnlCond.SuspendLayout()
        Me.PnlWCond.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 62)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.SplitContainer1.Panel1.Controls.Add(Me.CmbxEkW)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.LblCapEvap)
        Me.SplitContainer1.Panel1.Controls.Add(Me.LblTEvap)
        Me.SplitContainer1.Panel1.Controls.Add(Me.LblDTEvap)
        Me.SplitContainer1.Panel1.Controls.Add(Me.BtnEvap)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TxtTEvap)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TxtCapEvap)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TxtDTEvap)
        Me.SplitContainer1.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.Azure
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Panel2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitContainer1.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SplitContainer1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SplitContainer1.Size = New System.Drawing.Size(632, 313)
        Me.SplitContainer1.SplitterDistance = 363
        Me.SplitContainer1.TabIndex = 20
        '
        'CmbxEkW
        '
        Me.CmbxEkW.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbxEkW.FormattingEnabled = True
        Me.CmbxEkW.Items.AddRange(New Object() {"kW", "kCal/h", "Btu/h", "Ton (TR)"})
        Me.CmbxEkW.Location = New System.Drawing.Point(157, 6)
        Me.CmbxEkW.Name = "CmbxEkW"
        Me.CmbxEkW.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbxEkW.Size = New System.Drawing.Size(60, 27)
        Me.CmbxEkW.TabIndex = 47
        Me.CmbxEkW.Text = "kW"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.RbtnA)
        Me.Panel1.Controls.Add(Me.RbtnE)
        Me.Panel1.Controls.Add(Me.RbtnT)
        Me.Panel1.Controls.Add(Me.RbtnF)
        Me.Panel1.Location = New System.Drawing.Point(39, 152)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(298, 117)
        Me.Panel1.TabIndex = 4
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(199, 82)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(15, 24)
        Me.TextBox5.TabIndex = 16
        Me.TextBox5.Text = "T"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(200, 56)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(15, 24)
        Me.TextBox4.TabIndex = 15
        Me.TextBox4.Text = "F"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(199, 30)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(15, 24)
        Me.TextBox3.TabIndex = 14
        Me.TextBox3.Text = "E"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(201, 3)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(15, 24)
        Me.TextBox2.TabIndex = 13
        Me.TextBox2.Text = "A"
        '
        'RbtnA
        '
        Me.RbtnA.AutoSize = True
        Me.RbtnA.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RbtnA.Location = New System.Drawing.Point(105, 1)
        Me.RbtnA.Name = "RbtnA"
        Me.RbtnA.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RbtnA.Size = New System.Drawing.Size(164, 32)
        Me.RbtnA.TabIndex = 4
        Me.RbtnA.Text = "سری A - فاصله فین 4.5"
        Me.RbtnA.UseVisualStyleBackColor = True
        '
        'RbtnE
        '
        Me.RbtnE.AutoSize = True
        Me.RbtnE.Checked = True
        Me.RbtnE.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RbtnE.Location = New System.Drawing.Point(105, 29)
        Me.RbtnE.Name = "RbtnE"
        Me.RbtnE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RbtnE.Size = New System.Drawing.Size(164, 32)
        Me.RbtnE.TabIndex = 4
        Me.RbtnE.TabStop = True
        Me.RbtnE.Text = "سری E - فاصله فین 6.5"
        Me.RbtnE.UseVisualStyleBackColor = True
        '
        'RbtnT
        '
        Me.RbtnT.AutoSize = True
        Me.RbtnT.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RbtnT.Location = New System.Drawing.Point(108, 81)
        Me.RbtnT.Name = "RbtnT"
        Me.RbtnT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RbtnT.Size = New System.Drawing.Size(161, 32)
        Me.RbtnT.TabIndex = 12
        Me.RbtnT.Text = "سری T - فاصله فین 12"
        Me.RbtnT.UseVisualStyleBackColor = True
        '
        'RbtnF
        '
        Me.RbtnF.AutoSize = True
        Me.RbtnF.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RbtnF.Location = New System.Drawing.Point(118, 55)
        Me.RbtnF.Name = "RbtnF"
        Me.RbtnF.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RbtnF.Size = New System.Drawing.Size(151, 32)
        Me.RbtnF.TabIndex = 11
        Me.RbtnF.Text = "سری F - فاصله فین 9"
        Me.RbtnF.UseVisualStyleBackColor = True
        '
        'LblCapEvap
        '
        Me.LblCapEvap.AutoSize = True
        Me.LblCapEvap.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblCapEvap.Location = New System.Drawing.Point(220, 9)
        Me.LblCapEvap.Name = "LblCapEvap"
        Me.LblCapEvap.Size = New System.Drawing.Size(96, 28)
        Me.LblCapEvap.TabIndex = 0
        Me.LblCapEvap.Text = "ظرفیت اواپراتور"
        '
        'LblTEvap
        '
        Me.LblTEvap.AutoSize = True
        Me.LblTEvap.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblTEvap.Location = New System.Drawing.Point(232, 62)
        Me.LblTEvap.Name = "LblTEvap"
        Me.LblTEvap.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblTEvap.Size = New System.Drawing.Size(86, 28)
        Me.LblTEvap.TabIndex = 1
        Me.LblTEvap.Text = "دمای اواپراتور"
        '
        'LblDTEvap
        '
        Me.LblDTEvap.AutoSize = True
        Me.LblDTEvap.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDTEvap.Location = New System.Drawing.Point(222, 116)
        Me.LblDTEvap.Name = "LblDTEvap"
        Me.LblDTEvap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblDTEvap.Size = New System.Drawing.Size(87, 18)
        Me.LblDTEvap.TabIndex = 2
        Me.LblDTEvap.Text = ":(˚ C )     ΔT"
        '
        'BtnEvap
        '
        Me.BtnEvap.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnEvap.Location = New System.Drawing.Point(18, 273)
        Me.BtnEvap.Name = "BtnEvap"
        Me.BtnEvap.Size = New System.Drawing.Size(130, 33)
        Me.BtnEvap.TabIndex = 5
        Me.BtnEvap.Text = "انتخاب اواپراتور"
        Me.BtnEvap.UseVisualStyleBackColor = True
        '
        'TxtTEvap
        '
        Me.TxtTEvap.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTEvap.Location = New System.Drawing.Point(63, 60)
        Me.TxtTEvap.Name = "TxtTEvap"
        Me.TxtTEvap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtTEvap.Size = New System.Drawing.Size(83, 26)
        Me.TxtTEvap.TabIndex = 2
        '
        'TxtCapEvap
        '
        Me.TxtCapEvap.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCapEvap.Location = New System.Drawing.Point(63, 7)
        Me.TxtCapEvap.Name = "TxtCapEvap"
        Me.TxtCapEvap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtCapEvap.Size = New System.Drawing.Size(83, 26)
        Me.TxtCapEvap.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(190, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(46, 18)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = ":(˚ C )"
        '
        'TxtDTEvap
        '
        Me.TxtDTEvap.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDTEvap.Location = New System.Drawing.Point(63, 111)
        Me.TxtDTEvap.Name = "TxtDTEvap"
        Me.TxtDTEvap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtDTEvap.Size = New System.Drawing.Size(83, 26)
        Me.TxtDTEvap.TabIndex = 3
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(2, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(260, 222)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'BtnEnt
        '
        Me.BtnEnt.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnEnt.Location = New System.Drawing.Point(229, 386)
        Me.BtnEnt.Name = "BtnEnt"
        Me.BtnEnt.Size = New System.Drawing.Size(107, 31)
        Me.BtnEnt.TabIndex = 155
        Me.BtnEnt.Text = "انتخاب کندانسور"
        Me.BtnEnt.UseVisualStyleBackColor = True
        '
        'RbtnH
        '
        Me.RbtnH.AutoSize = True
        Me.RbtnH.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RbtnH.Location = New System.Drawing.Point(82, 194)
        Me.RbtnH.Name = "RbtnH"
        Me.RbtnH.Size = New System.Drawing.Size(104, 32)
        Me.RbtnH.TabIndex = 28
        Me.RbtnH.TabStop = True
        Me.RbtnH.Text = "کندانسور افقی"
        Me.RbtnH.UseVisualStyleBackColor = True
        '
        'RbtnS
        '
        Me.RbtnS.AutoSize = True
        Me.RbtnS.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RbtnS.Location = New System.Drawing.Point(211, 194)
        Me.RbtnS.Name = "RbtnS"
        Me.RbtnS.Size = New System.Drawing.Size(120, 32)
        Me.RbtnS.TabIndex = 27
        Me.RbtnS.TabStop = True
        Me.RbtnS.Text = "کندانسور عمودی"
        Me.RbtnS.UseVisualStyleBackColor = True
        '
        'BtnCond
        '
        Me.BtnCond.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnCond.Location = New System.Drawing.Point(8, 266)
        Me.BtnCond.Name = "BtnCond"
        Me.BtnCond.Size = New System.Drawing.Size(141, 33)
        Me.BtnCond.TabIndex = 10
        Me.BtnCond.Text = "انتخاب کندانسور هوایی"
        Me.BtnCond.UseVisualStyleBackColor = True
        '
        'LblDTCond
        '
        Me.LblDTCond.AutoSize = True
        Me.LblDTCond.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDTCond.Location = New System.Drawing.Point(242, 97)
        Me.LblDTCond.Name = "LblDTCond"
        Me.LblDTCond.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblDTCond.Size = New System.Drawing.Size(87, 18)
        Me.LblDTCond.TabIndex = 19
        Me.LblDTCond.Text = ":(˚ C )     ΔT"
        '
        'LblCapCond
        '
        Me.LblCapCond.AutoSize = True
        Me.LblCapCond.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblCapCond.Location = New System.Drawing.Point(234, 41)
        Me.LblCapCond.Name = "LblCapCond"
        Me.LblCapCond.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblCapCond.Size = New System.Drawing.Size(103, 28)
        Me.LblCapCond.TabIndex = 18
        Me.LblCapCond.Text = "ظرفیت کندانسور:"
        '
        'TxtCapCond
        '
        Me.TxtCapCond.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCapCond.Location = New System.Drawing.Point(37, 40)
        Me.TxtCapCond.Name = "TxtCapCond"
        Me.TxtCapCond.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtCapCond.Size = New System.Drawing.Size(84, 26)
        Me.TxtCapCond.TabIndex = 6
        '
        'TxtDTCond
        '
        Me.TxtDTCond.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDTCond.Location = New System.Drawing.Point(37, 92)
        Me.TxtDTCond.Name = "TxtDTCond"
        Me.TxtDTCond.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtDTCond.Size = New System.Drawing.Size(84, 26)
        Me.TxtDTCond.TabIndex = 7
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.BtnCancel.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnCancel.Location = New System.Drawing.Point(12, 386)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(71, 31)
        Me.BtnCancel.TabIndex = 11
        Me.BtnCancel.Text = "خروج"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'CmbxRef
        '
        Me.CmbxRef.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbxRef.FormattingEnabled = True
        Me.CmbxRef.Items.AddRange(New Object() {"R-22", "R-134a", "R-404A/507a"})
        Me.CmbxRef.Location = New System.Drawing.Point(10, 28)
        Me.CmbxRef.Name = "CmbxRef"
        Me.CmbxRef.Size = New System.Drawing.Size(121, 25)
        Me.CmbxRef.TabIndex = 0
        '
        'LblRef
        '
        Me.LblRef.AutoSize = True
        Me.LblRef.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblRef.Location = New System.Drawing.Point(137, 28)
        Me.LblRef.Name = "LblRef"
        Me.LblRef.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblRef.Size = New System.Drawing.Size(42, 28)
        Me.LblRef.TabIndex = 0
        Me.LblRef.Text = " مبرد:"
        '
        'MnuCalc
        '
        Me.MnuCalc.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MnuCalc.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MnuCalc.Location = New System.Drawing.Point(0, 0)
        Me.MnuCalc.Name = "MnuCalc"
        Me.MnuCalc.Size = New System.Drawing.Size(632, 24)
        Me.MnuCalc.TabIndex = 152
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowStartPageToolStripMenuItem, Me.ClientInformationToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(36, 20)
        Me.FileToolStripMenuItem.Text = "File"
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
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Enabled = False
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'PnlCond
        '
        Me.PnlCond.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PnlCond.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlCond.Controls.Add(Me.CmbxCkW)
        Me.PnlCond.Controls.Add(Me.Label9)
        Me.PnlCond.Controls.Add(Me.RbtnH)
        Me.PnlCond.Controls.Add(Me.LblCapCond)
        Me.PnlCond.Controls.Add(Me.RbtnS)
        Me.PnlCond.Controls.Add(Me.TxtDTCond)
        Me.PnlCond.Controls.Add(Me.TxtCapCond)
        Me.PnlCond.Controls.Add(Me.LblDTCond)
        Me.PnlCond.Controls.Add(Me.BtnCond)
        Me.PnlCond.Location = New System.Drawing.Point(269, 62)
        Me.PnlCond.Name = "PnlCond"
        Me.PnlCond.Size = New System.Drawing.Size(361, 313)
        Me.PnlCond.TabIndex = 153
        '
        'CmbxCkW
        '
        Me.CmbxCkW.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbxCkW.FormattingEnabled = True
        Me.CmbxCkW.Items.AddRange(New Object() {"kW", "kCal/h", "Btu/h", "Ton (TR)"})
        Me.CmbxCkW.Location = New System.Drawing.Point(160, 40)
        Me.CmbxCkW.Name = "CmbxCkW"
        Me.CmbxCkW.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbxCkW.Size = New System.Drawing.Size(60, 27)
        Me.CmbxCkW.TabIndex = 47
        Me.CmbxCkW.Text = "kW"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label9.Location = New System.Drawing.Point(219, 163)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(84, 28)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "نوع کندانسور:"
        '
        'PnlWCond
        '
        Me.PnlWCond.BackColor = System.Drawing.Color.AliceBlue
        Me.PnlWCond.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlWCond.Controls.Add(Me.TextBox1)
        Me.PnlWCond.Controls.Add(Me.CmbxWkW)
        Me.PnlWCond.Controls.Add(Me.Panel2)
        Me.PnlWCond.Controls.Add(Me.BtnWCond)
        Me.PnlWCond.Controls.Add(Me.Label8)
        Me.PnlWCond.Controls.Add(Me.AbBorj)
        Me.PnlWCond.Controls.Add(Me.AbShahr)
        Me.PnlWCond.Controls.Add(Me.AbDarya)
        Me.PnlWCond.Controls.Add(Me.AbRud)
        Me.PnlWCond.Controls.Add(Me.AbSakht)
        Me.PnlWCond.Controls.Add(Me.Label5)
        Me.PnlWCond.Controls.Add(Me.TxtTAb)
        Me.PnlWCond.Controls.Add(Me.TxtWCap)
        Me.PnlWCond.Controls.Add(Me.Label6)
        Me.PnlWCond.Location = New System.Drawing.Point(269, 62)
        Me.PnlWCond.Name = "PnlWCond"
        Me.PnlWCond.Size = New System.Drawing.Size(361, 313)
        Me.PnlWCond.TabIndex = 154
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(170, 100)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox1.Size = New System.Drawing.Size(172, 28)
        Me.TextBox1.TabIndex = 47
        Me.TextBox1.Text = "کیفیت آب ورودی به کندانسور:"
        '
        'CmbxWkW
        '
        Me.CmbxWkW.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbxWkW.FormattingEnabled = True
        Me.CmbxWkW.Items.AddRange(New Object() {"kW", "kCal/h", "Btu/h", "Ton (TR)"})
        Me.CmbxWkW.Location = New System.Drawing.Point(157, 12)
        Me.CmbxWkW.Name = "CmbxWkW"
        Me.CmbxWkW.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbxWkW.Size = New System.Drawing.Size(60, 27)
        Me.CmbxWkW.TabIndex = 46
        Me.CmbxWkW.Text = "kW"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.RbtnSteel)
        Me.Panel2.Controls.Add(Me.RbtnAhan)
        Me.Panel2.Location = New System.Drawing.Point(27, 225)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(321, 40)
        Me.Panel2.TabIndex = 41
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(228, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(78, 28)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "جنس پوسته:"
        '
        'RbtnSteel
        '
        Me.RbtnSteel.AutoSize = True
        Me.RbtnSteel.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RbtnSteel.Location = New System.Drawing.Point(36, 2)
        Me.RbtnSteel.Name = "RbtnSteel"
        Me.RbtnSteel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RbtnSteel.Size = New System.Drawing.Size(109, 32)
        Me.RbtnSteel.TabIndex = 42
        Me.RbtnSteel.Text = "استیل ضد زنگ"
        Me.RbtnSteel.UseVisualStyleBackColor = True
        '
        'RbtnAhan
        '
        Me.RbtnAhan.AutoSize = True
        Me.RbtnAhan.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RbtnAhan.Location = New System.Drawing.Point(162, 2)
        Me.RbtnAhan.Name = "RbtnAhan"
        Me.RbtnAhan.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RbtnAhan.Size = New System.Drawing.Size(54, 32)
        Me.RbtnAhan.TabIndex = 41
        Me.RbtnAhan.Text = "آهن"
        Me.RbtnAhan.UseVisualStyleBackColor = True
        '
        'BtnWCond
        '
        Me.BtnWCond.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnWCond.Location = New System.Drawing.Point(18, 273)
        Me.BtnWCond.Name = "BtnWCond"
        Me.BtnWCond.Size = New System.Drawing.Size(130, 33)
        Me.BtnWCond.TabIndex = 37
        Me.BtnWCond.Text = "انتخاب کندانسور آبی"
        Me.BtnWCond.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(173, 101)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(0, 28)
        Me.Label8.TabIndex = 36
        '
        'AbBorj
        '
        Me.AbBorj.AutoSize = True
        Me.AbBorj.Checked = True
        Me.AbBorj.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.AbBorj.Location = New System.Drawing.Point(38, 100)
        Me.AbBorj.Name = "AbBorj"
        Me.AbBorj.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AbBorj.Size = New System.Drawing.Size(124, 32)
        Me.AbBorj.TabIndex = 35
        Me.AbBorj.TabStop = True
        Me.AbBorj.Text = "آب برج خنک کن"
        Me.AbBorj.UseVisualStyleBackColor = True
        '
        'AbShahr
        '
        Me.AbShahr.AutoSize = True
        Me.AbShahr.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.AbShahr.Location = New System.Drawing.Point(86, 131)
        Me.AbShahr.Name = "AbShahr"
        Me.AbShahr.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AbShahr.Size = New System.Drawing.Size(76, 32)
        Me.AbShahr.TabIndex = 34
        Me.AbShahr.Text = "آب شهر"
        Me.AbShahr.UseVisualStyleBackColor = True
        '
        'AbDarya
        '
        Me.AbDarya.AutoSize = True
        Me.AbDarya.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.AbDarya.Location = New System.Drawing.Point(89, 162)
        Me.AbDarya.Name = "AbDarya"
        Me.AbDarya.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AbDarya.Size = New System.Drawing.Size(73, 32)
        Me.AbDarya.TabIndex = 33
        Me.AbDarya.Text = "آب دریا"
        Me.AbDarya.UseVisualStyleBackColor = True
        '
        'AbRud
        '
        Me.AbRud.AutoSize = True
        Me.AbRud.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.AbRud.Location = New System.Drawing.Point(235, 162)
        Me.AbRud.Name = "AbRud"
        Me.AbRud.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AbRud.Size = New System.Drawing.Size(93, 32)
        Me.AbRud.TabIndex = 32
        Me.AbRud.Text = "آب رودخانه"
        Me.AbRud.UseVisualStyleBackColor = True
        '
        'AbSakht
        '
        Me.AbSakht.AutoSize = True
        Me.AbSakht.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.AbSakht.Location = New System.Drawing.Point(245, 131)
        Me.AbSakht.Name = "AbSakht"
        Me.AbSakht.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.AbSakht.Size = New System.Drawing.Size(83, 32)
        Me.AbSakht.TabIndex = 31
        Me.AbSakht.Text = "آب سخت"
        Me.AbSakht.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.Location = New System.Drawing.Point(242, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 28)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "ظرفیت کندانسور"
        '
        'TxtTAb
        '
        Me.TxtTAb.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTAb.Location = New System.Drawing.Point(37, 56)
        Me.TxtTAb.Name = "TxtTAb"
        Me.TxtTAb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtTAb.Size = New System.Drawing.Size(84, 26)
        Me.TxtTAb.TabIndex = 27
        '
        'TxtWCap
        '
        Me.TxtWCap.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtWCap.Location = New System.Drawing.Point(37, 12)
        Me.TxtWCap.Name = "TxtWCap"
        Me.TxtWCap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtWCap.Size = New System.Drawing.Size(84, 26)
        Me.TxtWCap.TabIndex = 26
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(177, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(167, 28)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "دمای آب ورودی به کندانسور:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnRet
        '
        Me.BtnRet.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnRet.Location = New System.Drawing.Point(86, 386)
        Me.BtnRet.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnRet.Name = "BtnRet"
        Me.BtnRet.Size = New System.Drawing.Size(140, 31)
        Me.BtnRet.TabIndex = 38
        Me.BtnRet.Text = "بازگشت به صفحه اصلی"
        Me.BtnRet.UseVisualStyleBackColor = True
        '
        'Cond
        '
        Me.Cond.Font = New System.Drawing.Font("B Koodak", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Cond.Location = New System.Drawing.Point(335, 378)
        Me.Cond.Margin = New System.Windows.Forms.Padding(0)
        Me.Cond.Name = "Cond"
        Me.Cond.Size = New System.Drawing.Size(96, 25)
        Me.Cond.TabIndex = 156
        Me.Cond.Text = "کندانسور هوایی"
        Me.Cond.UseVisualStyleBackColor = True
        '
        'WCond
        '
        Me.WCond.Font = New System.Drawing.Font("B Koodak", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.WCond.Location = New System.Drawing.Point(335, 403)
        Me.WCond.Margin = New System.Windows.Forms.Padding(0)
        Me.WCond.Name = "WCond"
        Me.WCond.Size = New System.Drawing.Size(96, 25)
        Me.WCond.TabIndex = 157
        Me.WCond.Text = "کندانسور آبی"
        Me.WCond.UseVisualStyleBackColor = True
        '
        'FrmCalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(632, 428)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.PnlWCond)
        Me.Controls.Add(Me.PnlCond)
        Me.Controls.Add(Me.Cond)
        Me.Controls.Add(Me.WCond)
        Me.Controls.Add(Me.BtnEnt)
        Me.Controls.Add(Me.BtnRet)
        Me.Controls.Add(Me.LblRef)
        Me.Controls.Add(Me.CmbxRef)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.MnuCalc)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmCalc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calculation Based Selection"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MnuCalc.ResumeLayout(False)
        Me.MnuCalc.PerformLayout()
        Me.PnlCond.ResumeLayout(False)
        Me.PnlCond.PerformLayout()
        Me.PnlWCond.ResumeLayout(False)
        Me.PnlWCond.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
