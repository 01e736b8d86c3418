Partial Class FrmCalcEN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCalcEN))
        Me.WCond = New System.Windows.Forms.Button()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtnEnt = New System.Windows.Forms.Button()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.CmbxEkW = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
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
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowStartPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtnWCond = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Cond = New System.Windows.Forms.Button()
        Me.AbBorj = New System.Windows.Forms.RadioButton()
        Me.AbShahr = New System.Windows.Forms.RadioButton()
        Me.TxtDTCond = New System.Windows.Forms.TextBox()
        Me.AbDarya = New System.Windows.Forms.RadioButton()
        Me.AbRud = New System.Windows.Forms.RadioButton()
        Me.AbSakht = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtTAb = New System.Windows.Forms.TextBox()
        Me.TxtWCap = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtCapCond = New System.Windows.Forms.TextBox()
        Me.PnlWCond = New System.Windows.Forms.Panel()
        Me.CmbxWkW = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RbtnAhan = New System.Windows.Forms.RadioButton()
        Me.RbtnSteel = New System.Windows.Forms.RadioButton()
        Me.PnlCond = New System.Windows.Forms.Panel()
        Me.CmbxCkW = New System.Windows.Forms.ComboBox()
        Me.RbtnH = New System.Windows.Forms.RadioButton()
        Me.LblCapCond = New System.Windows.Forms.Label()
        Me.RbtnS = New System.Windows.Forms.RadioButton()
        Me.LblDTCond = New System.Windows.Forms.Label()
        Me.BtnCond = New System.Windows.Forms.Button()
        Me.CmbxRef = New System.Windows.Forms.ComboBox()
        Me.LblRef = New System.Windows.Forms.Label()
        Me.BtnRet = New System.Windows.Forms.Button()
        Me.MnuCalc = New System.Windows.Forms.MenuStrip()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlWCond.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PnlCond.SuspendLayout()
        Me.MnuCalc.SuspendLayout()
        Me.SuspendLayout()
        '
        'WCond
        '
        Me.WCond.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WCond.Location = New System.Drawing.Point(144, 402)
        Me.WCond.Margin = New System.Windows.Forms.Padding(0)
        Me.WCond.Name = "WCond"
        Me.WCond.Size = New System.Drawing.Size(142, 25)
        Me.WCond.TabIndex = 168
        Me.WCond.Text = "Water-Cooled Condenser"
        Me.WCond.UseVisualStyleBackColor = True
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Enabled = False
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'BtnEnt
        '
        Me.BtnEnt.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnt.Location = New System.Drawing.Point(285, 387)
        Me.BtnEnt.Name = "BtnEnt"
        Me.BtnEnt.Size = New System.Drawing.Size(104, 31)
        Me.BtnEnt.TabIndex = 166
        Me.BtnEnt.Text = "Cendenser Selection"
        Me.BtnEnt.UseVisualStyleBackColor = True
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(23, 159)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(118, 19)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Condenser Type"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 63)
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
        Me.SplitContainer1.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.Azure
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Panel2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitContainer1.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SplitContainer1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SplitContainer1.Size = New System.Drawing.Size(632, 313)
        Me.SplitContainer1.SplitterDistance = 363
        Me.SplitContainer1.TabIndex = 161
        '
        'CmbxEkW
        '
        Me.CmbxEkW.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbxEkW.FormattingEnabled = True
        Me.CmbxEkW.Items.AddRange(New Object() {"kW", "kCal/h", "Btu/h", "Ton (TR)"})
        Me.CmbxEkW.Location = New System.Drawing.Point(170, 9)
        Me.CmbxEkW.Name = "CmbxEkW"
        Me.CmbxEkW.Size = New System.Drawing.Size(60, 27)
        Me.CmbxEkW.TabIndex = 46
        Me.CmbxEkW.Text = "kW"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RbtnA)
        Me.Panel1.Controls.Add(Me.RbtnE)
        Me.Panel1.Controls.Add(Me.RbtnT)
        Me.Panel1.Controls.Add(Me.RbtnF)
        Me.Panel1.Location = New System.Drawing.Point(21, 152)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(298, 117)
        Me.Panel1.TabIndex = 4
        '
        'RbtnA
        '
        Me.RbtnA.AutoSize = True
        Me.RbtnA.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbtnA.Location = New System.Drawing.Point(3, 5)
        Me.RbtnA.Name = "RbtnA"
        Me.RbtnA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RbtnA.Size = New System.Drawing.Size(225, 23)
        Me.RbtnA.TabIndex = 4
        Me.RbtnA.Text = "A Series - Fin Spacing 4.5 mm"
        Me.RbtnA.UseVisualStyleBackColor = True
        '
        'RbtnE
        '
        Me.RbtnE.AutoSize = True
        Me.RbtnE.Checked = True
        Me.RbtnE.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbtnE.Location = New System.Drawing.Point(3, 31)
        Me.RbtnE.Name = "RbtnE"
        Me.RbtnE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RbtnE.Size = New System.Drawing.Size(223, 23)
        Me.RbtnE.TabIndex = 4
        Me.RbtnE.TabStop = True
        Me.RbtnE.Text = "E Series - Fin Spacing 6.5 mm"
        Me.RbtnE.UseVisualStyleBackColor = True
        '
        'RbtnT
        '
        Me.RbtnT.AutoSize = True
        Me.RbtnT.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbtnT.Location = New System.Drawing.Point(4, 85)
        Me.RbtnT.Name = "RbtnT"
        Me.RbtnT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RbtnT.Size = New System.Drawing.Size(189, 23)
        Me.RbtnT.TabIndex = 12
        Me.RbtnT.Text = "T Series - Fin Spacing 12"
        Me.RbtnT.UseVisualStyleBackColor = True
        '
        'RbtnF
        '
        Me.RbtnF.AutoSize = True
        Me.RbtnF.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbtnF.Location = New System.Drawing.Point(3, 58)
        Me.RbtnF.Name = "RbtnF"
        Me.RbtnF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RbtnF.Size = New System.Drawing.Size(210, 23)
        Me.RbtnF.TabIndex = 11
        Me.RbtnF.Text = "F Series - Fin Spacing 9 mm"
        Me.RbtnF.UseVisualStyleBackColor = True
        '
        'LblCapEvap
        '
        Me.LblCapEvap.AutoSize = True
        Me.LblCapEvap.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCapEvap.Location = New System.Drawing.Point(8, 12)
        Me.LblCapEvap.Name = "LblCapEvap"
        Me.LblCapEvap.Size = New System.Drawing.Size(152, 19)
        Me.LblCapEvap.TabIndex = 0
        Me.LblCapEvap.Text = "Evaporator Capacity:"
        '
        'LblTEvap
        '
        Me.LblTEvap.AutoSize = True
        Me.LblTEvap.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTEvap.Location = New System.Drawing.Point(12, 65)
        Me.LblTEvap.Name = "LblTEvap"
        Me.LblTEvap.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblTEvap.Size = New System.Drawing.Size(177, 19)
        Me.LblTEvap.TabIndex = 1
        Me.LblTEvap.Text = "Evaporating Temperatue"
        '
        'LblDTEvap
        '
        Me.LblDTEvap.AutoSize = True
        Me.LblDTEvap.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDTEvap.Location = New System.Drawing.Point(17, 116)
        Me.LblDTEvap.Name = "LblDTEvap"
        Me.LblDTEvap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblDTEvap.Size = New System.Drawing.Size(85, 19)
        Me.LblDTEvap.TabIndex = 2
        Me.LblDTEvap.Text = "ΔT (˚ C ):     "
        '
        'BtnEvap
        '
        Me.BtnEvap.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEvap.Location = New System.Drawing.Point(186, 273)
        Me.BtnEvap.Name = "BtnEvap"
        Me.BtnEvap.Size = New System.Drawing.Size(160, 33)
        Me.BtnEvap.TabIndex = 5
        Me.BtnEvap.Text = "Evaporator Selection"
        Me.BtnEvap.UseVisualStyleBackColor = True
        '
        'TxtTEvap
        '
        Me.TxtTEvap.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTEvap.Location = New System.Drawing.Point(247, 62)
        Me.TxtTEvap.Name = "TxtTEvap"
        Me.TxtTEvap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtTEvap.Size = New System.Drawing.Size(83, 26)
        Me.TxtTEvap.TabIndex = 2
        '
        'TxtCapEvap
        '
        Me.TxtCapEvap.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCapEvap.Location = New System.Drawing.Point(247, 9)
        Me.TxtCapEvap.Name = "TxtCapEvap"
        Me.TxtCapEvap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtCapEvap.Size = New System.Drawing.Size(83, 26)
        Me.TxtCapEvap.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(190, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(44, 19)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = ":(˚ C )"
        '
        'TxtDTEvap
        '
        Me.TxtDTEvap.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDTEvap.Location = New System.Drawing.Point(247, 113)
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
        'BtnWCond
        '
        Me.BtnWCond.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnWCond.Location = New System.Drawing.Point(188, 267)
        Me.BtnWCond.Name = "BtnWCond"
        Me.BtnWCond.Size = New System.Drawing.Size(158, 33)
        Me.BtnWCond.TabIndex = 37
        Me.BtnWCond.Text = "Condenser Selection"
        Me.BtnWCond.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(11, 103)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(144, 19)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "Inlet Water Quality:"
        '
        'Cond
        '
        Me.Cond.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cond.Location = New System.Drawing.Point(144, 377)
        Me.Cond.Margin = New System.Windows.Forms.Padding(0)
        Me.Cond.Name = "Cond"
        Me.Cond.Size = New System.Drawing.Size(142, 25)
        Me.Cond.TabIndex = 167
        Me.Cond.Text = "Air-Cooled Condenser"
        Me.Cond.UseVisualStyleBackColor = True
        '
        'AbBorj
        '
        Me.AbBorj.AutoSize = True
        Me.AbBorj.Checked = True
        Me.AbBorj.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbBorj.Location = New System.Drawing.Point(170, 103)
        Me.AbBorj.Name = "AbBorj"
        Me.AbBorj.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AbBorj.Size = New System.Drawing.Size(174, 23)
        Me.AbBorj.TabIndex = 35
        Me.AbBorj.TabStop = True
        Me.AbBorj.Text = "Cooling Tower Water "
        Me.AbBorj.UseVisualStyleBackColor = True
        '
        'AbShahr
        '
        Me.AbShahr.AutoSize = True
        Me.AbShahr.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbShahr.Location = New System.Drawing.Point(170, 132)
        Me.AbShahr.Name = "AbShahr"
        Me.AbShahr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AbShahr.Size = New System.Drawing.Size(127, 23)
        Me.AbShahr.TabIndex = 34
        Me.AbShahr.Text = "Purified Water"
        Me.AbShahr.UseVisualStyleBackColor = True
        '
        'TxtDTCond
        '
        Me.TxtDTCond.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDTCond.Location = New System.Drawing.Point(260, 81)
        Me.TxtDTCond.Name = "TxtDTCond"
        Me.TxtDTCond.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtDTCond.Size = New System.Drawing.Size(84, 26)
        Me.TxtDTCond.TabIndex = 7
        '
        'AbDarya
        '
        Me.AbDarya.AutoSize = True
        Me.AbDarya.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbDarya.Location = New System.Drawing.Point(170, 161)
        Me.AbDarya.Name = "AbDarya"
        Me.AbDarya.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AbDarya.Size = New System.Drawing.Size(97, 23)
        Me.AbDarya.TabIndex = 33
        Me.AbDarya.Text = "Sea Water"
        Me.AbDarya.UseVisualStyleBackColor = True
        '
        'AbRud
        '
        Me.AbRud.AutoSize = True
        Me.AbRud.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbRud.Location = New System.Drawing.Point(23, 161)
        Me.AbRud.Name = "AbRud"
        Me.AbRud.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AbRud.Size = New System.Drawing.Size(108, 23)
        Me.AbRud.TabIndex = 32
        Me.AbRud.Text = "River Water"
        Me.AbRud.UseVisualStyleBackColor = True
        '
        'AbSakht
        '
        Me.AbSakht.AutoSize = True
        Me.AbSakht.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbSakht.Location = New System.Drawing.Point(23, 132)
        Me.AbSakht.Name = "AbSakht"
        Me.AbSakht.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AbSakht.Size = New System.Drawing.Size(106, 23)
        Me.AbSakht.TabIndex = 31
        Me.AbSakht.Text = "Hard Water"
        Me.AbSakht.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(11, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(147, 19)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Condenser Capacity:"
        '
        'TxtTAb
        '
        Me.TxtTAb.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTAb.Location = New System.Drawing.Point(255, 58)
        Me.TxtTAb.Name = "TxtTAb"
        Me.TxtTAb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtTAb.Size = New System.Drawing.Size(84, 26)
        Me.TxtTAb.TabIndex = 27
        '
        'TxtWCap
        '
        Me.TxtWCap.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtWCap.Location = New System.Drawing.Point(255, 15)
        Me.TxtWCap.Name = "TxtWCap"
        Me.TxtWCap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtWCap.Size = New System.Drawing.Size(84, 26)
        Me.TxtWCap.TabIndex = 26
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(11, 61)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(182, 19)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Inlet Water Temperature:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtCapCond
        '
        Me.TxtCapCond.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCapCond.Location = New System.Drawing.Point(260, 29)
        Me.TxtCapCond.Name = "TxtCapCond"
        Me.TxtCapCond.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtCapCond.Size = New System.Drawing.Size(84, 26)
        Me.TxtCapCond.TabIndex = 6
        '
        'PnlWCond
        '
        Me.PnlWCond.BackColor = System.Drawing.Color.AliceBlue
        Me.PnlWCond.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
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
        Me.PnlWCond.Location = New System.Drawing.Point(2, 63)
        Me.PnlWCond.Name = "PnlWCond"
        Me.PnlWCond.Size = New System.Drawing.Size(361, 313)
        Me.PnlWCond.TabIndex = 165
        '
        'CmbxWkW
        '
        Me.CmbxWkW.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbxWkW.FormattingEnabled = True
        Me.CmbxWkW.Items.AddRange(New Object() {"kW", "kCal/h", "Btu/h", "Ton (TR)"})
        Me.CmbxWkW.Location = New System.Drawing.Point(168, 15)
        Me.CmbxWkW.Name = "CmbxWkW"
        Me.CmbxWkW.Size = New System.Drawing.Size(60, 27)
        Me.CmbxWkW.TabIndex = 45
        Me.CmbxWkW.Text = "kW"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.RbtnAhan)
        Me.Panel2.Controls.Add(Me.RbtnSteel)
        Me.Panel2.Location = New System.Drawing.Point(10, 203)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(342, 58)
        Me.Panel2.TabIndex = 44
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(108, 19)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "Shell Material:"
        '
        'RbtnAhan
        '
        Me.RbtnAhan.AutoSize = True
        Me.RbtnAhan.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbtnAhan.Location = New System.Drawing.Point(133, 7)
        Me.RbtnAhan.Name = "RbtnAhan"
        Me.RbtnAhan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RbtnAhan.Size = New System.Drawing.Size(114, 23)
        Me.RbtnAhan.TabIndex = 45
        Me.RbtnAhan.Text = "Carbon Steel"
        Me.RbtnAhan.UseVisualStyleBackColor = True
        '
        'RbtnSteel
        '
        Me.RbtnSteel.AutoSize = True
        Me.RbtnSteel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbtnSteel.Location = New System.Drawing.Point(133, 29)
        Me.RbtnSteel.Name = "RbtnSteel"
        Me.RbtnSteel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RbtnSteel.Size = New System.Drawing.Size(124, 23)
        Me.RbtnSteel.TabIndex = 44
        Me.RbtnSteel.Text = "Stainless Steel"
        Me.RbtnSteel.UseVisualStyleBackColor = True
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
        Me.PnlCond.Location = New System.Drawing.Point(2, 63)
        Me.PnlCond.Name = "PnlCond"
        Me.PnlCond.Size = New System.Drawing.Size(361, 313)
        Me.PnlCond.TabIndex = 164
        '
        'CmbxCkW
        '
        Me.CmbxCkW.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbxCkW.FormattingEnabled = True
        Me.CmbxCkW.Items.AddRange(New Object() {"kW", "kCal/h", "Btu/h", "Ton (TR)"})
        Me.CmbxCkW.Location = New System.Drawing.Point(185, 29)
        Me.CmbxCkW.Name = "CmbxCkW"
        Me.CmbxCkW.Size = New System.Drawing.Size(60, 27)
        Me.CmbxCkW.TabIndex = 47
        Me.CmbxCkW.Text = "kW"
        '
        'RbtnH
        '
        Me.RbtnH.AutoSize = True
        Me.RbtnH.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbtnH.Location = New System.Drawing.Point(182, 205)
        Me.RbtnH.Name = "RbtnH"
        Me.RbtnH.Size = New System.Drawing.Size(174, 23)
        Me.RbtnH.TabIndex = 28
        Me.RbtnH.TabStop = True
        Me.RbtnH.Text = "Horizontal Condenser"
        Me.RbtnH.UseVisualStyleBackColor = True
        '
        'LblCapCond
        '
        Me.LblCapCond.AutoSize = True
        Me.LblCapCond.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCapCond.Location = New System.Drawing.Point(19, 32)
        Me.LblCapCond.Name = "LblCapCond"
        Me.LblCapCond.Size = New System.Drawing.Size(147, 19)
        Me.LblCapCond.TabIndex = 18
        Me.LblCapCond.Text = "Condenser Capacity:"
        '
        'RbtnS
        '
        Me.RbtnS.AutoSize = True
        Me.RbtnS.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RbtnS.Location = New System.Drawing.Point(23, 203)
        Me.RbtnS.Name = "RbtnS"
        Me.RbtnS.Size = New System.Drawing.Size(153, 23)
        Me.RbtnS.TabIndex = 27
        Me.RbtnS.TabStop = True
        Me.RbtnS.Text = "Vertical Condenser"
        Me.RbtnS.UseVisualStyleBackColor = True
        '
        'LblDTCond
        '
        Me.LblDTCond.AutoSize = True
        Me.LblDTCond.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDTCond.Location = New System.Drawing.Point(35, 84)
        Me.LblDTCond.Name = "LblDTCond"
        Me.LblDTCond.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblDTCond.Size = New System.Drawing.Size(65, 19)
        Me.LblDTCond.TabIndex = 19
        Me.LblDTCond.Text = "ΔT (˚ C ):"
        '
        'BtnCond
        '
        Me.BtnCond.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCond.Location = New System.Drawing.Point(182, 266)
        Me.BtnCond.Name = "BtnCond"
        Me.BtnCond.Size = New System.Drawing.Size(162, 33)
        Me.BtnCond.TabIndex = 10
        Me.BtnCond.Text = "Condenser Selection"
        Me.BtnCond.UseVisualStyleBackColor = True
        '
        'CmbxRef
        '
        Me.CmbxRef.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbxRef.FormattingEnabled = True
        Me.CmbxRef.Items.AddRange(New Object() {"R-22", "R-134a", "R-404A/507a"})
        Me.CmbxRef.Location = New System.Drawing.Point(491, 30)
        Me.CmbxRef.Name = "CmbxRef"
        Me.CmbxRef.Size = New System.Drawing.Size(121, 25)
        Me.CmbxRef.TabIndex = 159
        '
        'LblRef
        '
        Me.LblRef.AutoSize = True
        Me.LblRef.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRef.Location = New System.Drawing.Point(403, 32)
        Me.LblRef.Name = "LblRef"
        Me.LblRef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblRef.Size = New System.Drawing.Size(90, 19)
        Me.LblRef.TabIndex = 158
        Me.LblRef.Text = "Refrigerant:"
        '
        'BtnRet
        '
        Me.BtnRet.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRet.Location = New System.Drawing.Point(391, 387)
        Me.BtnRet.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnRet.Name = "BtnRet"
        Me.BtnRet.Size = New System.Drawing.Size(159, 31)
        Me.BtnRet.TabIndex = 162
        Me.BtnRet.Text = "Return to Main Page"
        Me.BtnRet.UseVisualStyleBackColor = True
        '
        'MnuCalc
        '
        Me.MnuCalc.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MnuCalc.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MnuCalc.Location = New System.Drawing.Point(0, 0)
        Me.MnuCalc.Name = "MnuCalc"
        Me.MnuCalc.Size = New System.Drawing.Size(632, 24)
        Me.MnuCalc.TabIndex = 163
        '
        'BtnCancel
        '
        Me.BtnCancel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.BtnCancel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Location = New System.Drawing.Point(552, 387)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(71, 31)
        Me.BtnCancel.TabIndex = 160
        Me.BtnCancel.Text = "Exit"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'FrmCalcEN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 428)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.PnlCond)
        Me.Controls.Add(Me.PnlWCond)
        Me.Controls.Add(Me.WCond)
        Me.Controls.Add(Me.BtnEnt)
        Me.Controls.Add(Me.Cond)
        Me.Controls.Add(Me.CmbxRef)
        Me.Controls.Add(Me.LblRef)
        Me.Controls.Add(Me.BtnRet)
        Me.Controls.Add(Me.MnuCalc)
        Me.Controls.Add(Me.BtnCancel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmCalcEN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calculatin Based Selection"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlWCond.ResumeLayout(False)
        Me.PnlWCond.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.PnlCond.ResumeLayout(False)
        Me.PnlCond.PerformLayout()
        Me.MnuCalc.ResumeLayout(False)
        Me.MnuCalc.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
