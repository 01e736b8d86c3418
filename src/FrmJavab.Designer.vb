Partial Class FrmJavab
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmJavab))
        Me.Txt1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TxtF4 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Txt3 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Txt2 = New System.Windows.Forms.TextBox
        Me.Txt4 = New System.Windows.Forms.TextBox
        Me.TxtF3 = New System.Windows.Forms.TextBox
        Me.TxtF2 = New System.Windows.Forms.TextBox
        Me.TxtF1 = New System.Windows.Forms.TextBox
        Me.TxtFanNo1 = New System.Windows.Forms.TextBox
        Me.TxtMdl1 = New System.Windows.Forms.TextBox
        Me.TxtFanNo2 = New System.Windows.Forms.TextBox
        Me.TxtMdl2 = New System.Windows.Forms.TextBox
        Me.Txt6 = New System.Windows.Forms.TextBox
        Me.TxtFanDia4 = New System.Windows.Forms.TextBox
        Me.TxtSath2 = New System.Windows.Forms.TextBox
        Me.TxtSath1 = New System.Windows.Forms.TextBox
        Me.GrpJavab = New System.Windows.Forms.GroupBox
        Me.Txt5 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TxtCap4 = New System.Windows.Forms.TextBox
        Me.TxtHava2 = New System.Windows.Forms.TextBox
        Me.TxtCap3 = New System.Windows.Forms.TextBox
        Me.TxtCap2 = New System.Windows.Forms.TextBox
        Me.TxtHava3 = New System.Windows.Forms.TextBox
        Me.TxtNo4 = New System.Windows.Forms.TextBox
        Me.TxtFanDia3 = New System.Windows.Forms.TextBox
        Me.TxtHava4 = New System.Windows.Forms.TextBox
        Me.TxtMdl4 = New System.Windows.Forms.TextBox
        Me.TxtMdl3 = New System.Windows.Forms.TextBox
        Me.BtnCond_Jav = New System.Windows.Forms.Button
        Me.TxtHava1 = New System.Windows.Forms.TextBox
        Me.BtnCancel_Jav = New System.Windows.Forms.Button
        Me.BtnRet = New System.Windows.Forms.Button
        Me.TxtCap1 = New System.Windows.Forms.TextBox
        Me.TxtSath3 = New System.Windows.Forms.TextBox
        Me.TxtNo1 = New System.Windows.Forms.TextBox
        Me.TxtNo2 = New System.Windows.Forms.TextBox
        Me.TxtNo3 = New System.Windows.Forms.TextBox
        Me.TxtSath4 = New System.Windows.Forms.TextBox
        Me.TxtFanDia1 = New System.Windows.Forms.TextBox
        Me.TxtFanDia2 = New System.Windows.Forms.TextBox
        Me.TxtFanNo3 = New System.Windows.Forms.TextBox
        Me.TxtFanNo4 = New System.Windows.Forms.TextBox
        Me.PanelAbaad = New System.Windows.Forms.Panel
        Me.PanelInfWCond = New System.Windows.Forms.Panel
        Me.Khat4 = New System.Windows.Forms.Label
        Me.Khat5 = New System.Windows.Forms.Label
        Me.Khat6 = New System.Windows.Forms.Label
        Me.LblW3 = New System.Windows.Forms.Label
        Me.LblW4 = New System.Windows.Forms.Label
        Me.LblRefi1 = New System.Windows.Forms.Label
        Me.LblW2 = New System.Windows.Forms.Label
        Me.LblW1 = New System.Windows.Forms.Label
        Me.LblDebi4 = New System.Windows.Forms.Label
        Me.LblTakh1 = New System.Windows.Forms.Label
        Me.LblRot4 = New System.Windows.Forms.Label
        Me.LblRefi2 = New System.Windows.Forms.Label
        Me.LblRefO1 = New System.Windows.Forms.Label
        Me.LblRefO3 = New System.Windows.Forms.Label
        Me.LblRefO2 = New System.Windows.Forms.Label
        Me.LblRot2 = New System.Windows.Forms.Label
        Me.LblRot3 = New System.Windows.Forms.Label
        Me.LblRefO4 = New System.Windows.Forms.Label
        Me.LblRefi3 = New System.Windows.Forms.Label
        Me.LblDebi3 = New System.Windows.Forms.Label
        Me.LblTakh4 = New System.Windows.Forms.Label
        Me.LblAb4 = New System.Windows.Forms.Label
        Me.LblTakh3 = New System.Windows.Forms.Label
        Me.LblRefi4 = New System.Windows.Forms.Label
        Me.LblOft3 = New System.Windows.Forms.Label
        Me.LblOft4 = New System.Windows.Forms.Label
        Me.LblDebi2 = New System.Windows.Forms.Label
        Me.LblDebi1 = New System.Windows.Forms.Label
        Me.LblTakh2 = New System.Windows.Forms.Label
        Me.LblRot1 = New System.Windows.Forms.Label
        Me.LblAb3 = New System.Windows.Forms.Label
        Me.LblMdlW4 = New System.Windows.Forms.Label
        Me.LblOft2 = New System.Windows.Forms.Label
        Me.LblMdlW2 = New System.Windows.Forms.Label
        Me.LblMdlW1 = New System.Windows.Forms.Label
        Me.LblAb1 = New System.Windows.Forms.Label
        Me.LblOft1 = New System.Windows.Forms.Label
        Me.LblAb2 = New System.Windows.Forms.Label
        Me.LblMdlW3 = New System.Windows.Forms.Label
        Me.PicTitrW = New System.Windows.Forms.PictureBox
        Me.PanelInfCond = New System.Windows.Forms.Panel
        Me.LblFPC4 = New System.Windows.Forms.Label
        Me.LblFPC3 = New System.Windows.Forms.Label
        Me.LblFPC2 = New System.Windows.Forms.Label
        Me.LblFPC1 = New System.Windows.Forms.Label
        Me.LblMF4 = New System.Windows.Forms.Label
        Me.LblMF3 = New System.Windows.Forms.Label
        Me.LblMF2 = New System.Windows.Forms.Label
        Me.LblMF1 = New System.Windows.Forms.Label
        Me.LblFV4 = New System.Windows.Forms.Label
        Me.LblCW4 = New System.Windows.Forms.Label
        Me.LblCV1 = New System.Windows.Forms.Label
        Me.LblCV3 = New System.Windows.Forms.Label
        Me.LblCV2 = New System.Windows.Forms.Label
        Me.LblCW2 = New System.Windows.Forms.Label
        Me.LblCW3 = New System.Windows.Forms.Label
        Me.LblCV4 = New System.Windows.Forms.Label
        Me.LblFV3 = New System.Windows.Forms.Label
        Me.LblCin4 = New System.Windows.Forms.Label
        Me.LblCin3 = New System.Windows.Forms.Label
        Me.LblCin2 = New System.Windows.Forms.Label
        Me.LblCi4 = New System.Windows.Forms.Label
        Me.LblCP3 = New System.Windows.Forms.Label
        Me.LblCP4 = New System.Windows.Forms.Label
        Me.LblFV2 = New System.Windows.Forms.Label
        Me.LblFV1 = New System.Windows.Forms.Label
        Me.LblCT4 = New System.Windows.Forms.Label
        Me.LblCW1 = New System.Windows.Forms.Label
        Me.LblCin1 = New System.Windows.Forms.Label
        Me.LblCi3 = New System.Windows.Forms.Label
        Me.LblCP2 = New System.Windows.Forms.Label
        Me.LblCi1 = New System.Windows.Forms.Label
        Me.LblCT2 = New System.Windows.Forms.Label
        Me.LblCP1 = New System.Windows.Forms.Label
        Me.LblCi2 = New System.Windows.Forms.Label
        Me.LblCT3 = New System.Windows.Forms.Label
        Me.LblCT1 = New System.Windows.Forms.Label
        Me.Khat7 = New System.Windows.Forms.Label
        Me.Khat8 = New System.Windows.Forms.Label
        Me.Khat9 = New System.Windows.Forms.Label
        Me.PicTitrCond = New System.Windows.Forms.PictureBox
        Me.LblCout3 = New System.Windows.Forms.Label
        Me.LblCout4 = New System.Windows.Forms.Label
        Me.LblCout2 = New System.Windows.Forms.Label
        Me.LblCout1 = New System.Windows.Forms.Label
        Me.LblCondMdl4 = New System.Windows.Forms.Label
        Me.LblCondMdl2 = New System.Windows.Forms.Label
        Me.LblCondMdl1 = New System.Windows.Forms.Label
        Me.LblCondMdl3 = New System.Windows.Forms.Label
        Me.PanelInfEvap = New System.Windows.Forms.Panel
        Me.Khat1 = New System.Windows.Forms.Label
        Me.Khat2 = New System.Windows.Forms.Label
        Me.Khat3 = New System.Windows.Forms.Label
        Me.LblEout3 = New System.Windows.Forms.Label
        Me.LblEout4 = New System.Windows.Forms.Label
        Me.LblDP1 = New System.Windows.Forms.Label
        Me.LblEout2 = New System.Windows.Forms.Label
        Me.LblEout1 = New System.Windows.Forms.Label
        Me.Lbli4 = New System.Windows.Forms.Label
        Me.LblDV1 = New System.Windows.Forms.Label
        Me.LblEW4 = New System.Windows.Forms.Label
        Me.LblDP2 = New System.Windows.Forms.Label
        Me.LblEV1 = New System.Windows.Forms.Label
        Me.LblEV3 = New System.Windows.Forms.Label
        Me.LblEV2 = New System.Windows.Forms.Label
        Me.LblEW2 = New System.Windows.Forms.Label
        Me.LblEW3 = New System.Windows.Forms.Label
        Me.LblEV4 = New System.Windows.Forms.Label
        Me.LblDP3 = New System.Windows.Forms.Label
        Me.Lbli3 = New System.Windows.Forms.Label
        Me.LblEin4 = New System.Windows.Forms.Label
        Me.LblEin3 = New System.Windows.Forms.Label
        Me.LblDV4 = New System.Windows.Forms.Label
        Me.LblEin2 = New System.Windows.Forms.Label
        Me.LblEFP4 = New System.Windows.Forms.Label
        Me.LblDV3 = New System.Windows.Forms.Label
        Me.LblDP4 = New System.Windows.Forms.Label
        Me.LblEH3 = New System.Windows.Forms.Label
        Me.LblEH4 = New System.Windows.Forms.Label
        Me.Lbli2 = New System.Windows.Forms.Label
        Me.Lbli1 = New System.Windows.Forms.Label
        Me.LblET4 = New System.Windows.Forms.Label
        Me.LblDV2 = New System.Windows.Forms.Label
        Me.LblEW1 = New System.Windows.Forms.Label
        Me.LblEin = New System.Windows.Forms.Label
        Me.LblEFP3 = New System.Windows.Forms.Label
        Me.LblEvapMdl4 = New System.Windows.Forms.Label
        Me.LblEH2 = New System.Windows.Forms.Label
        Me.LblEvapMdl2 = New System.Windows.Forms.Label
        Me.LblEvapMdl1 = New System.Windows.Forms.Label
        Me.LblEFP1 = New System.Windows.Forms.Label
        Me.LblET2 = New System.Windows.Forms.Label
        Me.LblEH1 = New System.Windows.Forms.Label
        Me.LblEFP2 = New System.Windows.Forms.Label
        Me.LblET3 = New System.Windows.Forms.Label
        Me.LblET1 = New System.Windows.Forms.Label
        Me.LblEvapMdl3 = New System.Windows.Forms.Label
        Me.PicTitrEvap = New System.Windows.Forms.PictureBox
        Me.Table = New System.Windows.Forms.TableLayoutPanel
        Me.PicAbaad1 = New System.Windows.Forms.PictureBox
        Me.LblAbaad1 = New System.Windows.Forms.Label
        Me.LblAbaad2 = New System.Windows.Forms.Label
        Me.LblAbaad3 = New System.Windows.Forms.Label
        Me.LblAbaad4 = New System.Windows.Forms.Label
        Me.PicAbaad2 = New System.Windows.Forms.PictureBox
        Me.PicAbaad3 = New System.Windows.Forms.PictureBox
        Me.PicAbaad4 = New System.Windows.Forms.PictureBox
        Me.MnuJavab = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowStartPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClientInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.PicTitr = New System.Windows.Forms.PictureBox
        Me.BtnDim = New System.Windows.Forms.Button
        Me.BtnInf = New System.Windows.Forms.Button
        Me.PicAks = New System.Windows.Forms.PictureBox
        Me.PicHeader = New System.Windows.Forms.PictureBox
        Me.GrpJavab.SuspendLayout()
        Me.PanelAbaad.SuspendLayout()
        Me.PanelInfWCond.SuspendLayout()
        CType(Me.PicTitrW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelInfCond.SuspendLayout()
        CType(Me.PicTitrCond, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelInfEvap.SuspendLayout()
        CType(Me.PicTitrEvap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Table.SuspendLayout()
        CType(Me.PicAbaad1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAbaad2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAbaad3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAbaad4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MnuJavab.SuspendLayout()
        CType(Me.PicTitr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Txt1
        '
        Me.Txt1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Txt1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt1.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Txt1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt1.Location = New System.Drawing.Point(790, 41)
        Me.Txt1.Name = "Txt1"
        Me.Txt1.ReadOnly = True
        Me.Txt1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt1.Size = New System.Drawing.Size(120, 18)
        Me.Txt1.TabIndex = 61
        Me.Txt1.TabStop = False
        Me.Txt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt1.WordWrap = False
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(754, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(246, 28)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "مدل کمپرسور:"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(402, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(246, 28)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "کاربرد سردخانه:"
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(402, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(246, 28)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "شرایط آب و هوایی:"
        '
        'TxtF4
        '
        Me.TxtF4.BackColor = System.Drawing.Color.White
        Me.TxtF4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtF4.ForeColor = System.Drawing.Color.Black
        Me.TxtF4.Location = New System.Drawing.Point(826, 347)
        Me.TxtF4.Name = "TxtF4"
        Me.TxtF4.ReadOnly = True
        Me.TxtF4.Size = New System.Drawing.Size(88, 26)
        Me.TxtF4.TabIndex = 149
        Me.TxtF4.TabStop = False
        Me.TxtF4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(109, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(243, 28)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "دمای سردخانه:"
        '
        'Txt3
        '
        Me.Txt3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Txt3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt3.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Txt3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt3.Location = New System.Drawing.Point(414, 73)
        Me.Txt3.Name = "Txt3"
        Me.Txt3.ReadOnly = True
        Me.Txt3.Size = New System.Drawing.Size(120, 18)
        Me.Txt3.TabIndex = 62
        Me.Txt3.TabStop = False
        Me.Txt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt3.WordWrap = False
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(109, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(243, 28)
        Me.Label6.TabIndex = 52
        Me.Label6.Text = "ΔT:"
        '
        'Txt2
        '
        Me.Txt2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Txt2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt2.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Txt2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt2.Location = New System.Drawing.Point(406, 41)
        Me.Txt2.Name = "Txt2"
        Me.Txt2.ReadOnly = True
        Me.Txt2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt2.Size = New System.Drawing.Size(128, 18)
        Me.Txt2.TabIndex = 56
        Me.Txt2.TabStop = False
        Me.Txt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt2.WordWrap = False
        '
        'Txt4
        '
        Me.Txt4.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Txt4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt4.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Txt4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt4.Location = New System.Drawing.Point(110, 40)
        Me.Txt4.Name = "Txt4"
        Me.Txt4.ReadOnly = True
        Me.Txt4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt4.Size = New System.Drawing.Size(138, 18)
        Me.Txt4.TabIndex = 57
        Me.Txt4.TabStop = False
        Me.Txt4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt4.WordWrap = False
        '
        'TxtF3
        '
        Me.TxtF3.BackColor = System.Drawing.Color.White
        Me.TxtF3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtF3.ForeColor = System.Drawing.Color.Black
        Me.TxtF3.Location = New System.Drawing.Point(826, 322)
        Me.TxtF3.Name = "TxtF3"
        Me.TxtF3.ReadOnly = True
        Me.TxtF3.Size = New System.Drawing.Size(88, 26)
        Me.TxtF3.TabIndex = 148
        Me.TxtF3.TabStop = False
        Me.TxtF3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtF2
        '
        Me.TxtF2.BackColor = System.Drawing.Color.White
        Me.TxtF2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtF2.ForeColor = System.Drawing.Color.Black
        Me.TxtF2.Location = New System.Drawing.Point(826, 297)
        Me.TxtF2.Name = "TxtF2"
        Me.TxtF2.ReadOnly = True
        Me.TxtF2.Size = New System.Drawing.Size(88, 26)
        Me.TxtF2.TabIndex = 147
        Me.TxtF2.TabStop = False
        Me.TxtF2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtF1
        '
        Me.TxtF1.BackColor = System.Drawing.Color.White
        Me.TxtF1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtF1.ForeColor = System.Drawing.Color.Black
        Me.TxtF1.Location = New System.Drawing.Point(826, 272)
        Me.TxtF1.Name = "TxtF1"
        Me.TxtF1.ReadOnly = True
        Me.TxtF1.Size = New System.Drawing.Size(88, 26)
        Me.TxtF1.TabIndex = 146
        Me.TxtF1.TabStop = False
        Me.TxtF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtFanNo1
        '
        Me.TxtFanNo1.BackColor = System.Drawing.Color.White
        Me.TxtFanNo1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFanNo1.ForeColor = System.Drawing.Color.Black
        Me.TxtFanNo1.Location = New System.Drawing.Point(671, 272)
        Me.TxtFanNo1.Name = "TxtFanNo1"
        Me.TxtFanNo1.ReadOnly = True
        Me.TxtFanNo1.Size = New System.Drawing.Size(65, 26)
        Me.TxtFanNo1.TabIndex = 136
        Me.TxtFanNo1.TabStop = False
        Me.TxtFanNo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtMdl1
        '
        Me.TxtMdl1.BackColor = System.Drawing.Color.White
        Me.TxtMdl1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMdl1.ForeColor = System.Drawing.Color.Black
        Me.TxtMdl1.Location = New System.Drawing.Point(253, 272)
        Me.TxtMdl1.Name = "TxtMdl1"
        Me.TxtMdl1.ReadOnly = True
        Me.TxtMdl1.Size = New System.Drawing.Size(103, 26)
        Me.TxtMdl1.TabIndex = 145
        Me.TxtMdl1.TabStop = False
        Me.TxtMdl1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtFanNo2
        '
        Me.TxtFanNo2.BackColor = System.Drawing.Color.White
        Me.TxtFanNo2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFanNo2.ForeColor = System.Drawing.Color.Black
        Me.TxtFanNo2.Location = New System.Drawing.Point(671, 297)
        Me.TxtFanNo2.Name = "TxtFanNo2"
        Me.TxtFanNo2.ReadOnly = True
        Me.TxtFanNo2.Size = New System.Drawing.Size(65, 26)
        Me.TxtFanNo2.TabIndex = 135
        Me.TxtFanNo2.TabStop = False
        Me.TxtFanNo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtMdl2
        '
        Me.TxtMdl2.BackColor = System.Drawing.Color.White
        Me.TxtMdl2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMdl2.ForeColor = System.Drawing.Color.Black
        Me.TxtMdl2.Location = New System.Drawing.Point(253, 297)
        Me.TxtMdl2.Name = "TxtMdl2"
        Me.TxtMdl2.ReadOnly = True
        Me.TxtMdl2.Size = New System.Drawing.Size(103, 26)
        Me.TxtMdl2.TabIndex = 144
        Me.TxtMdl2.TabStop = False
        Me.TxtMdl2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Txt6
        '
        Me.Txt6.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Txt6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt6.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Txt6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt6.Location = New System.Drawing.Point(129, 71)
        Me.Txt6.Name = "Txt6"
        Me.Txt6.ReadOnly = True
        Me.Txt6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt6.Size = New System.Drawing.Size(96, 18)
        Me.Txt6.TabIndex = 58
        Me.Txt6.TabStop = False
        Me.Txt6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Txt6.WordWrap = False
        '
        'TxtFanDia4
        '
        Me.TxtFanDia4.BackColor = System.Drawing.Color.White
        Me.TxtFanDia4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFanDia4.ForeColor = System.Drawing.Color.Black
        Me.TxtFanDia4.Location = New System.Drawing.Point(606, 347)
        Me.TxtFanDia4.Name = "TxtFanDia4"
        Me.TxtFanDia4.ReadOnly = True
        Me.TxtFanDia4.Size = New System.Drawing.Size(66, 26)
        Me.TxtFanDia4.TabIndex = 134
        Me.TxtFanDia4.TabStop = False
        Me.TxtFanDia4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtSath2
        '
        Me.TxtSath2.BackColor = System.Drawing.Color.White
        Me.TxtSath2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSath2.ForeColor = System.Drawing.Color.Black
        Me.TxtSath2.Location = New System.Drawing.Point(497, 297)
        Me.TxtSath2.Name = "TxtSath2"
        Me.TxtSath2.ReadOnly = True
        Me.TxtSath2.Size = New System.Drawing.Size(110, 26)
        Me.TxtSath2.TabIndex = 133
        Me.TxtSath2.TabStop = False
        Me.TxtSath2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtSath1
        '
        Me.TxtSath1.BackColor = System.Drawing.Color.White
        Me.TxtSath1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSath1.ForeColor = System.Drawing.Color.Black
        Me.TxtSath1.Location = New System.Drawing.Point(497, 272)
        Me.TxtSath1.Name = "TxtSath1"
        Me.TxtSath1.ReadOnly = True
        Me.TxtSath1.Size = New System.Drawing.Size(110, 26)
        Me.TxtSath1.TabIndex = 132
        Me.TxtSath1.TabStop = False
        Me.TxtSath1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GrpJavab
        '
        Me.GrpJavab.Controls.Add(Me.Txt5)
        Me.GrpJavab.Controls.Add(Me.Label5)
        Me.GrpJavab.Controls.Add(Me.Txt1)
        Me.GrpJavab.Controls.Add(Me.Label1)
        Me.GrpJavab.Controls.Add(Me.Txt3)
        Me.GrpJavab.Controls.Add(Me.Txt2)
        Me.GrpJavab.Controls.Add(Me.Txt6)
        Me.GrpJavab.Controls.Add(Me.Txt4)
        Me.GrpJavab.Controls.Add(Me.Label3)
        Me.GrpJavab.Controls.Add(Me.Label6)
        Me.GrpJavab.Controls.Add(Me.Label4)
        Me.GrpJavab.Controls.Add(Me.Label2)
        Me.GrpJavab.Font = New System.Drawing.Font("B Koodak", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GrpJavab.ForeColor = System.Drawing.Color.Olive
        Me.GrpJavab.Location = New System.Drawing.Point(4, 86)
        Me.GrpJavab.Name = "GrpJavab"
        Me.GrpJavab.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GrpJavab.Size = New System.Drawing.Size(1009, 108)
        Me.GrpJavab.TabIndex = 121
        Me.GrpJavab.TabStop = False
        Me.GrpJavab.Text = "شرایط انتخاب دستگاه"
        '
        'Txt5
        '
        Me.Txt5.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Txt5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Txt5.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Txt5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Txt5.Location = New System.Drawing.Point(795, 73)
        Me.Txt5.Name = "Txt5"
        Me.Txt5.ReadOnly = True
        Me.Txt5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Txt5.Size = New System.Drawing.Size(84, 18)
        Me.Txt5.TabIndex = 64
        Me.Txt5.TabStop = False
        Me.Txt5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Txt5.WordWrap = False
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(754, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(246, 28)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "مبرد:"
        '
        'TxtCap4
        '
        Me.TxtCap4.BackColor = System.Drawing.Color.White
        Me.TxtCap4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCap4.ForeColor = System.Drawing.Color.Black
        Me.TxtCap4.Location = New System.Drawing.Point(410, 347)
        Me.TxtCap4.Name = "TxtCap4"
        Me.TxtCap4.ReadOnly = True
        Me.TxtCap4.Size = New System.Drawing.Size(88, 26)
        Me.TxtCap4.TabIndex = 131
        Me.TxtCap4.TabStop = False
        Me.TxtCap4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtHava2
        '
        Me.TxtHava2.BackColor = System.Drawing.Color.White
        Me.TxtHava2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtHava2.ForeColor = System.Drawing.Color.Black
        Me.TxtHava2.Location = New System.Drawing.Point(735, 297)
        Me.TxtHava2.Name = "TxtHava2"
        Me.TxtHava2.ReadOnly = True
        Me.TxtHava2.Size = New System.Drawing.Size(92, 26)
        Me.TxtHava2.TabIndex = 143
        Me.TxtHava2.TabStop = False
        Me.TxtHava2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCap3
        '
        Me.TxtCap3.BackColor = System.Drawing.Color.White
        Me.TxtCap3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCap3.ForeColor = System.Drawing.Color.Black
        Me.TxtCap3.Location = New System.Drawing.Point(410, 322)
        Me.TxtCap3.Name = "TxtCap3"
        Me.TxtCap3.ReadOnly = True
        Me.TxtCap3.Size = New System.Drawing.Size(88, 26)
        Me.TxtCap3.TabIndex = 130
        Me.TxtCap3.TabStop = False
        Me.TxtCap3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCap2
        '
        Me.TxtCap2.BackColor = System.Drawing.Color.White
        Me.TxtCap2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCap2.ForeColor = System.Drawing.Color.Black
        Me.TxtCap2.Location = New System.Drawing.Point(410, 297)
        Me.TxtCap2.Name = "TxtCap2"
        Me.TxtCap2.ReadOnly = True
        Me.TxtCap2.Size = New System.Drawing.Size(88, 26)
        Me.TxtCap2.TabIndex = 129
        Me.TxtCap2.TabStop = False
        Me.TxtCap2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtHava3
        '
        Me.TxtHava3.BackColor = System.Drawing.Color.White
        Me.TxtHava3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtHava3.ForeColor = System.Drawing.Color.Black
        Me.TxtHava3.Location = New System.Drawing.Point(735, 322)
        Me.TxtHava3.Name = "TxtHava3"
        Me.TxtHava3.ReadOnly = True
        Me.TxtHava3.Size = New System.Drawing.Size(92, 26)
        Me.TxtHava3.TabIndex = 142
        Me.TxtHava3.TabStop = False
        Me.TxtHava3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtNo4
        '
        Me.TxtNo4.BackColor = System.Drawing.Color.White
        Me.TxtNo4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNo4.ForeColor = System.Drawing.Color.Black
        Me.TxtNo4.Location = New System.Drawing.Point(355, 347)
        Me.TxtNo4.Name = "TxtNo4"
        Me.TxtNo4.ReadOnly = True
        Me.TxtNo4.Size = New System.Drawing.Size(56, 26)
        Me.TxtNo4.TabIndex = 128
        Me.TxtNo4.TabStop = False
        Me.TxtNo4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtFanDia3
        '
        Me.TxtFanDia3.BackColor = System.Drawing.Color.White
        Me.TxtFanDia3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFanDia3.ForeColor = System.Drawing.Color.Black
        Me.TxtFanDia3.Location = New System.Drawing.Point(606, 322)
        Me.TxtFanDia3.Name = "TxtFanDia3"
        Me.TxtFanDia3.ReadOnly = True
        Me.TxtFanDia3.Size = New System.Drawing.Size(66, 26)
        Me.TxtFanDia3.TabIndex = 141
        Me.TxtFanDia3.TabStop = False
        Me.TxtFanDia3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtHava4
        '
        Me.TxtHava4.BackColor = System.Drawing.Color.White
        Me.TxtHava4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtHava4.ForeColor = System.Drawing.Color.Black
        Me.TxtHava4.Location = New System.Drawing.Point(735, 347)
        Me.TxtHava4.Name = "TxtHava4"
        Me.TxtHava4.ReadOnly = True
        Me.TxtHava4.Size = New System.Drawing.Size(92, 26)
        Me.TxtHava4.TabIndex = 140
        Me.TxtHava4.TabStop = False
        Me.TxtHava4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtMdl4
        '
        Me.TxtMdl4.BackColor = System.Drawing.Color.White
        Me.TxtMdl4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMdl4.ForeColor = System.Drawing.Color.Black
        Me.TxtMdl4.Location = New System.Drawing.Point(253, 347)
        Me.TxtMdl4.Name = "TxtMdl4"
        Me.TxtMdl4.ReadOnly = True
        Me.TxtMdl4.Size = New System.Drawing.Size(103, 26)
        Me.TxtMdl4.TabIndex = 139
        Me.TxtMdl4.TabStop = False
        Me.TxtMdl4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtMdl3
        '
        Me.TxtMdl3.BackColor = System.Drawing.Color.White
        Me.TxtMdl3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMdl3.ForeColor = System.Drawing.Color.Black
        Me.TxtMdl3.Location = New System.Drawing.Point(253, 322)
        Me.TxtMdl3.Name = "TxtMdl3"
        Me.TxtMdl3.ReadOnly = True
        Me.TxtMdl3.Size = New System.Drawing.Size(103, 26)
        Me.TxtMdl3.TabIndex = 138
        Me.TxtMdl3.TabStop = False
        Me.TxtMdl3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnCond_Jav
        '
        Me.BtnCond_Jav.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnCond_Jav.Location = New System.Drawing.Point(340, 658)
        Me.BtnCond_Jav.Name = "BtnCond_Jav"
        Me.BtnCond_Jav.Size = New System.Drawing.Size(109, 33)
        Me.BtnCond_Jav.TabIndex = 0
        Me.BtnCond_Jav.Text = "انتخاب کندانسور"
        Me.BtnCond_Jav.UseVisualStyleBackColor = True
        '
        'TxtHava1
        '
        Me.TxtHava1.BackColor = System.Drawing.Color.White
        Me.TxtHava1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtHava1.ForeColor = System.Drawing.Color.Black
        Me.TxtHava1.Location = New System.Drawing.Point(731, 272)
        Me.TxtHava1.Name = "TxtHava1"
        Me.TxtHava1.ReadOnly = True
        Me.TxtHava1.Size = New System.Drawing.Size(96, 26)
        Me.TxtHava1.TabIndex = 137
        Me.TxtHava1.TabStop = False
        Me.TxtHava1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnCancel_Jav
        '
        Me.BtnCancel_Jav.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnCancel_Jav.Location = New System.Drawing.Point(46, 658)
        Me.BtnCancel_Jav.Name = "BtnCancel_Jav"
        Me.BtnCancel_Jav.Size = New System.Drawing.Size(62, 33)
        Me.BtnCancel_Jav.TabIndex = 2
        Me.BtnCancel_Jav.Text = "خروج"
        Me.BtnCancel_Jav.UseVisualStyleBackColor = True
        '
        'BtnRet
        '
        Me.BtnRet.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnRet.Location = New System.Drawing.Point(259, 658)
        Me.BtnRet.Name = "BtnRet"
        Me.BtnRet.Size = New System.Drawing.Size(75, 33)
        Me.BtnRet.TabIndex = 1
        Me.BtnRet.Text = "بازگشت"
        Me.BtnRet.UseVisualStyleBackColor = True
        '
        'TxtCap1
        '
        Me.TxtCap1.BackColor = System.Drawing.Color.White
        Me.TxtCap1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCap1.ForeColor = System.Drawing.Color.Black
        Me.TxtCap1.Location = New System.Drawing.Point(410, 272)
        Me.TxtCap1.Name = "TxtCap1"
        Me.TxtCap1.ReadOnly = True
        Me.TxtCap1.Size = New System.Drawing.Size(88, 26)
        Me.TxtCap1.TabIndex = 117
        Me.TxtCap1.TabStop = False
        Me.TxtCap1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtSath3
        '
        Me.TxtSath3.BackColor = System.Drawing.Color.White
        Me.TxtSath3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSath3.ForeColor = System.Drawing.Color.Black
        Me.TxtSath3.Location = New System.Drawing.Point(497, 322)
        Me.TxtSath3.Name = "TxtSath3"
        Me.TxtSath3.ReadOnly = True
        Me.TxtSath3.Size = New System.Drawing.Size(110, 26)
        Me.TxtSath3.TabIndex = 118
        Me.TxtSath3.TabStop = False
        Me.TxtSath3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtNo1
        '
        Me.TxtNo1.BackColor = System.Drawing.Color.White
        Me.TxtNo1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNo1.ForeColor = System.Drawing.Color.Black
        Me.TxtNo1.Location = New System.Drawing.Point(355, 272)
        Me.TxtNo1.Name = "TxtNo1"
        Me.TxtNo1.ReadOnly = True
        Me.TxtNo1.Size = New System.Drawing.Size(56, 26)
        Me.TxtNo1.TabIndex = 119
        Me.TxtNo1.TabStop = False
        Me.TxtNo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtNo2
        '
        Me.TxtNo2.BackColor = System.Drawing.Color.White
        Me.TxtNo2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNo2.ForeColor = System.Drawing.Color.Black
        Me.TxtNo2.Location = New System.Drawing.Point(355, 297)
        Me.TxtNo2.Name = "TxtNo2"
        Me.TxtNo2.ReadOnly = True
        Me.TxtNo2.Size = New System.Drawing.Size(56, 26)
        Me.TxtNo2.TabIndex = 120
        Me.TxtNo2.TabStop = False
        Me.TxtNo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtNo3
        '
        Me.TxtNo3.BackColor = System.Drawing.Color.White
        Me.TxtNo3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNo3.ForeColor = System.Drawing.Color.Black
        Me.TxtNo3.Location = New System.Drawing.Point(355, 322)
        Me.TxtNo3.Name = "TxtNo3"
        Me.TxtNo3.ReadOnly = True
        Me.TxtNo3.Size = New System.Drawing.Size(56, 26)
        Me.TxtNo3.TabIndex = 122
        Me.TxtNo3.TabStop = False
        Me.TxtNo3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtSath4
        '
        Me.TxtSath4.BackColor = System.Drawing.Color.White
        Me.TxtSath4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSath4.ForeColor = System.Drawing.Color.Black
        Me.TxtSath4.Location = New System.Drawing.Point(497, 347)
        Me.TxtSath4.Name = "TxtSath4"
        Me.TxtSath4.ReadOnly = True
        Me.TxtSath4.Size = New System.Drawing.Size(110, 26)
        Me.TxtSath4.TabIndex = 123
        Me.TxtSath4.TabStop = False
        Me.TxtSath4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtFanDia1
        '
        Me.TxtFanDia1.BackColor = System.Drawing.Color.White
        Me.TxtFanDia1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFanDia1.ForeColor = System.Drawing.Color.Black
        Me.TxtFanDia1.Location = New System.Drawing.Point(606, 272)
        Me.TxtFanDia1.Name = "TxtFanDia1"
        Me.TxtFanDia1.ReadOnly = True
        Me.TxtFanDia1.Size = New System.Drawing.Size(66, 26)
        Me.TxtFanDia1.TabIndex = 124
        Me.TxtFanDia1.TabStop = False
        Me.TxtFanDia1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtFanDia2
        '
        Me.TxtFanDia2.BackColor = System.Drawing.Color.White
        Me.TxtFanDia2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFanDia2.ForeColor = System.Drawing.Color.Black
        Me.TxtFanDia2.Location = New System.Drawing.Point(606, 297)
        Me.TxtFanDia2.Name = "TxtFanDia2"
        Me.TxtFanDia2.ReadOnly = True
        Me.TxtFanDia2.Size = New System.Drawing.Size(66, 26)
        Me.TxtFanDia2.TabIndex = 125
        Me.TxtFanDia2.TabStop = False
        Me.TxtFanDia2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtFanNo3
        '
        Me.TxtFanNo3.BackColor = System.Drawing.Color.White
        Me.TxtFanNo3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFanNo3.ForeColor = System.Drawing.Color.Black
        Me.TxtFanNo3.Location = New System.Drawing.Point(671, 322)
        Me.TxtFanNo3.Name = "TxtFanNo3"
        Me.TxtFanNo3.ReadOnly = True
        Me.TxtFanNo3.Size = New System.Drawing.Size(65, 26)
        Me.TxtFanNo3.TabIndex = 127
        Me.TxtFanNo3.TabStop = False
        Me.TxtFanNo3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtFanNo4
        '
        Me.TxtFanNo4.BackColor = System.Drawing.Color.White
        Me.TxtFanNo4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFanNo4.ForeColor = System.Drawing.Color.Black
        Me.TxtFanNo4.Location = New System.Drawing.Point(671, 347)
        Me.TxtFanNo4.Name = "TxtFanNo4"
        Me.TxtFanNo4.ReadOnly = True
        Me.TxtFanNo4.Size = New System.Drawing.Size(65, 26)
        Me.TxtFanNo4.TabIndex = 126
        Me.TxtFanNo4.TabStop = False
        Me.TxtFanNo4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PanelAbaad
        '
        Me.PanelAbaad.AutoScroll = True
        Me.PanelAbaad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAbaad.Controls.Add(Me.PanelInfWCond)
        Me.PanelAbaad.Controls.Add(Me.PanelInfCond)
        Me.PanelAbaad.Controls.Add(Me.PanelInfEvap)
        Me.PanelAbaad.Controls.Add(Me.Table)
        Me.PanelAbaad.Location = New System.Drawing.Point(14, 383)
        Me.PanelAbaad.Name = "PanelAbaad"
        Me.PanelAbaad.Size = New System.Drawing.Size(1000, 270)
        Me.PanelAbaad.TabIndex = 150
        '
        'PanelInfWCond
        '
        Me.PanelInfWCond.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.PanelInfWCond.Controls.Add(Me.Khat4)
        Me.PanelInfWCond.Controls.Add(Me.Khat5)
        Me.PanelInfWCond.Controls.Add(Me.Khat6)
        Me.PanelInfWCond.Controls.Add(Me.LblW3)
        Me.PanelInfWCond.Controls.Add(Me.LblW4)
        Me.PanelInfWCond.Controls.Add(Me.LblRefi1)
        Me.PanelInfWCond.Controls.Add(Me.LblW2)
        Me.PanelInfWCond.Controls.Add(Me.LblW1)
        Me.PanelInfWCond.Controls.Add(Me.LblDebi4)
        Me.PanelInfWCond.Controls.Add(Me.LblTakh1)
        Me.PanelInfWCond.Controls.Add(Me.LblRot4)
        Me.PanelInfWCond.Controls.Add(Me.LblRefi2)
        Me.PanelInfWCond.Controls.Add(Me.LblRefO1)
        Me.PanelInfWCond.Controls.Add(Me.LblRefO3)
        Me.PanelInfWCond.Controls.Add(Me.LblRefO2)
        Me.PanelInfWCond.Controls.Add(Me.LblRot2)
        Me.PanelInfWCond.Controls.Add(Me.LblRot3)
        Me.PanelInfWCond.Controls.Add(Me.LblRefO4)
        Me.PanelInfWCond.Controls.Add(Me.LblRefi3)
        Me.PanelInfWCond.Controls.Add(Me.LblDebi3)
        Me.PanelInfWCond.Controls.Add(Me.LblTakh4)
        Me.PanelInfWCond.Controls.Add(Me.LblAb4)
        Me.PanelInfWCond.Controls.Add(Me.LblTakh3)
        Me.PanelInfWCond.Controls.Add(Me.LblRefi4)
        Me.PanelInfWCond.Controls.Add(Me.LblOft3)
        Me.PanelInfWCond.Controls.Add(Me.LblOft4)
        Me.PanelInfWCond.Controls.Add(Me.LblDebi2)
        Me.PanelInfWCond.Controls.Add(Me.LblDebi1)
        Me.PanelInfWCond.Controls.Add(Me.LblTakh2)
        Me.PanelInfWCond.Controls.Add(Me.LblRot1)
        Me.PanelInfWCond.Controls.Add(Me.LblAb3)
        Me.PanelInfWCond.Controls.Add(Me.LblMdlW4)
        Me.PanelInfWCond.Controls.Add(Me.LblOft2)
        Me.PanelInfWCond.Controls.Add(Me.LblMdlW2)
        Me.PanelInfWCond.Controls.Add(Me.LblMdlW1)
        Me.PanelInfWCond.Controls.Add(Me.LblAb1)
        Me.PanelInfWCond.Controls.Add(Me.LblOft1)
        Me.PanelInfWCond.Controls.Add(Me.LblAb2)
        Me.PanelInfWCond.Controls.Add(Me.LblMdlW3)
        Me.PanelInfWCond.Controls.Add(Me.PicTitrW)
        Me.PanelInfWCond.Location = New System.Drawing.Point(0, 1)
        Me.PanelInfWCond.Name = "PanelInfWCond"
        Me.PanelInfWCond.Size = New System.Drawing.Size(979, 265)
        Me.PanelInfWCond.TabIndex = 4
        '
        'Khat4
        '
        Me.Khat4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Khat4.Location = New System.Drawing.Point(4, 206)
        Me.Khat4.Name = "Khat4"
        Me.Khat4.Size = New System.Drawing.Size(970, 2)
        Me.Khat4.TabIndex = 169
        Me.Khat4.Text = "Label13"
        '
        'Khat5
        '
        Me.Khat5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Khat5.Location = New System.Drawing.Point(4, 166)
        Me.Khat5.Name = "Khat5"
        Me.Khat5.Size = New System.Drawing.Size(970, 2)
        Me.Khat5.TabIndex = 168
        Me.Khat5.Text = "Label14"
        '
        'Khat6
        '
        Me.Khat6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Khat6.Location = New System.Drawing.Point(4, 128)
        Me.Khat6.Name = "Khat6"
        Me.Khat6.Size = New System.Drawing.Size(970, 2)
        Me.Khat6.TabIndex = 167
        Me.Khat6.Text = "Label15"
        '
        'LblW3
        '
        Me.LblW3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblW3.Location = New System.Drawing.Point(910, 178)
        Me.LblW3.Name = "LblW3"
        Me.LblW3.Size = New System.Drawing.Size(50, 19)
        Me.LblW3.TabIndex = 165
        Me.LblW3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblW4
        '
        Me.LblW4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblW4.Location = New System.Drawing.Point(910, 217)
        Me.LblW4.Name = "LblW4"
        Me.LblW4.Size = New System.Drawing.Size(50, 19)
        Me.LblW4.TabIndex = 164
        Me.LblW4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRefi1
        '
        Me.LblRefi1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRefi1.Location = New System.Drawing.Point(706, 100)
        Me.LblRefi1.Name = "LblRefi1"
        Me.LblRefi1.Size = New System.Drawing.Size(60, 19)
        Me.LblRefi1.TabIndex = 163
        Me.LblRefi1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblW2
        '
        Me.LblW2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblW2.Location = New System.Drawing.Point(910, 139)
        Me.LblW2.Name = "LblW2"
        Me.LblW2.Size = New System.Drawing.Size(50, 19)
        Me.LblW2.TabIndex = 162
        Me.LblW2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblW1
        '
        Me.LblW1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblW1.Location = New System.Drawing.Point(910, 100)
        Me.LblW1.Name = "LblW1"
        Me.LblW1.Size = New System.Drawing.Size(50, 19)
        Me.LblW1.TabIndex = 161
        Me.LblW1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDebi4
        '
        Me.LblDebi4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDebi4.Location = New System.Drawing.Point(326, 218)
        Me.LblDebi4.Name = "LblDebi4"
        Me.LblDebi4.Size = New System.Drawing.Size(60, 19)
        Me.LblDebi4.TabIndex = 160
        Me.LblDebi4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTakh1
        '
        Me.LblTakh1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTakh1.Location = New System.Drawing.Point(541, 100)
        Me.LblTakh1.Name = "LblTakh1"
        Me.LblTakh1.Size = New System.Drawing.Size(60, 19)
        Me.LblTakh1.TabIndex = 159
        Me.LblTakh1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRot4
        '
        Me.LblRot4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRot4.Location = New System.Drawing.Point(799, 217)
        Me.LblRot4.Name = "LblRot4"
        Me.LblRot4.Size = New System.Drawing.Size(60, 19)
        Me.LblRot4.TabIndex = 158
        Me.LblRot4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRefi2
        '
        Me.LblRefi2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRefi2.Location = New System.Drawing.Point(706, 139)
        Me.LblRefi2.Name = "LblRefi2"
        Me.LblRefi2.Size = New System.Drawing.Size(60, 19)
        Me.LblRefi2.TabIndex = 157
        Me.LblRefi2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRefO1
        '
        Me.LblRefO1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRefO1.Location = New System.Drawing.Point(635, 101)
        Me.LblRefO1.Name = "LblRefO1"
        Me.LblRefO1.Size = New System.Drawing.Size(60, 19)
        Me.LblRefO1.TabIndex = 156
        Me.LblRefO1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRefO3
        '
        Me.LblRefO3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRefO3.Location = New System.Drawing.Point(635, 179)
        Me.LblRefO3.Name = "LblRefO3"
        Me.LblRefO3.Size = New System.Drawing.Size(60, 19)
        Me.LblRefO3.TabIndex = 155
        Me.LblRefO3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRefO2
        '
        Me.LblRefO2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRefO2.Location = New System.Drawing.Point(635, 140)
        Me.LblRefO2.Name = "LblRefO2"
        Me.LblRefO2.Size = New System.Drawing.Size(60, 19)
        Me.LblRefO2.TabIndex = 154
        Me.LblRefO2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRot2
        '
        Me.LblRot2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRot2.Location = New System.Drawing.Point(799, 139)
        Me.LblRot2.Name = "LblRot2"
        Me.LblRot2.Size = New System.Drawing.Size(60, 19)
        Me.LblRot2.TabIndex = 153
        Me.LblRot2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRot3
        '
        Me.LblRot3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRot3.Location = New System.Drawing.Point(799, 178)
        Me.LblRot3.Name = "LblRot3"
        Me.LblRot3.Size = New System.Drawing.Size(60, 19)
        Me.LblRot3.TabIndex = 152
        Me.LblRot3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRefO4
        '
        Me.LblRefO4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRefO4.Location = New System.Drawing.Point(635, 218)
        Me.LblRefO4.Name = "LblRefO4"
        Me.LblRefO4.Size = New System.Drawing.Size(60, 19)
        Me.LblRefO4.TabIndex = 151
        Me.LblRefO4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRefi3
        '
        Me.LblRefi3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRefi3.Location = New System.Drawing.Point(706, 178)
        Me.LblRefi3.Name = "LblRefi3"
        Me.LblRefi3.Size = New System.Drawing.Size(60, 19)
        Me.LblRefi3.TabIndex = 150
        Me.LblRefi3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDebi3
        '
        Me.LblDebi3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDebi3.Location = New System.Drawing.Point(327, 178)
        Me.LblDebi3.Name = "LblDebi3"
        Me.LblDebi3.Size = New System.Drawing.Size(60, 19)
        Me.LblDebi3.TabIndex = 149
        Me.LblDebi3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTakh4
        '
        Me.LblTakh4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTakh4.Location = New System.Drawing.Point(541, 217)
        Me.LblTakh4.Name = "LblTakh4"
        Me.LblTakh4.Size = New System.Drawing.Size(60, 19)
        Me.LblTakh4.TabIndex = 146
        Me.LblTakh4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblAb4
        '
        Me.LblAb4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAb4.Location = New System.Drawing.Point(435, 217)
        Me.LblAb4.Name = "LblAb4"
        Me.LblAb4.Size = New System.Drawing.Size(60, 19)
        Me.LblAb4.TabIndex = 144
        Me.LblAb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTakh3
        '
        Me.LblTakh3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTakh3.Location = New System.Drawing.Point(541, 178)
        Me.LblTakh3.Name = "LblTakh3"
        Me.LblTakh3.Size = New System.Drawing.Size(60, 19)
        Me.LblTakh3.TabIndex = 143
        Me.LblTakh3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRefi4
        '
        Me.LblRefi4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRefi4.Location = New System.Drawing.Point(706, 217)
        Me.LblRefi4.Name = "LblRefi4"
        Me.LblRefi4.Size = New System.Drawing.Size(60, 19)
        Me.LblRefi4.TabIndex = 142
        Me.LblRefi4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblOft3
        '
        Me.LblOft3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOft3.Location = New System.Drawing.Point(164, 178)
        Me.LblOft3.Name = "LblOft3"
        Me.LblOft3.Size = New System.Drawing.Size(60, 19)
        Me.LblOft3.TabIndex = 141
        Me.LblOft3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblOft4
        '
        Me.LblOft4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOft4.Location = New System.Drawing.Point(164, 217)
        Me.LblOft4.Name = "LblOft4"
        Me.LblOft4.Size = New System.Drawing.Size(60, 19)
        Me.LblOft4.TabIndex = 140
        Me.LblOft4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDebi2
        '
        Me.LblDebi2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDebi2.Location = New System.Drawing.Point(327, 139)
        Me.LblDebi2.Name = "LblDebi2"
        Me.LblDebi2.Size = New System.Drawing.Size(60, 19)
        Me.LblDebi2.TabIndex = 139
        Me.LblDebi2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDebi1
        '
        Me.LblDebi1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDebi1.Location = New System.Drawing.Point(327, 100)
        Me.LblDebi1.Name = "LblDebi1"
        Me.LblDebi1.Size = New System.Drawing.Size(60, 19)
        Me.LblDebi1.TabIndex = 138
        Me.LblDebi1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTakh2
        '
        Me.LblTakh2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTakh2.Location = New System.Drawing.Point(541, 139)
        Me.LblTakh2.Name = "LblTakh2"
        Me.LblTakh2.Size = New System.Drawing.Size(60, 19)
        Me.LblTakh2.TabIndex = 136
        Me.LblTakh2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRot1
        '
        Me.LblRot1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRot1.Location = New System.Drawing.Point(799, 100)
        Me.LblRot1.Name = "LblRot1"
        Me.LblRot1.Size = New System.Drawing.Size(60, 19)
        Me.LblRot1.TabIndex = 135
        Me.LblRot1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblAb3
        '
        Me.LblAb3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAb3.Location = New System.Drawing.Point(435, 178)
        Me.LblAb3.Name = "LblAb3"
        Me.LblAb3.Size = New System.Drawing.Size(60, 19)
        Me.LblAb3.TabIndex = 133
        Me.LblAb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMdlW4
        '
        Me.LblMdlW4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMdlW4.Location = New System.Drawing.Point(10, 217)
        Me.LblMdlW4.Name = "LblMdlW4"
        Me.LblMdlW4.Size = New System.Drawing.Size(122, 19)
        Me.LblMdlW4.TabIndex = 132
        Me.LblMdlW4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblOft2
        '
        Me.LblOft2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOft2.Location = New System.Drawing.Point(164, 139)
        Me.LblOft2.Name = "LblOft2"
        Me.LblOft2.Size = New System.Drawing.Size(60, 19)
        Me.LblOft2.TabIndex = 131
        Me.LblOft2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMdlW2
        '
        Me.LblMdlW2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMdlW2.Location = New System.Drawing.Point(10, 139)
        Me.LblMdlW2.Name = "LblMdlW2"
        Me.LblMdlW2.Size = New System.Drawing.Size(122, 19)
        Me.LblMdlW2.TabIndex = 130
        Me.LblMdlW2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMdlW1
        '
        Me.LblMdlW1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMdlW1.Location = New System.Drawing.Point(10, 100)
        Me.LblMdlW1.Name = "LblMdlW1"
        Me.LblMdlW1.Size = New System.Drawing.Size(122, 19)
        Me.LblMdlW1.TabIndex = 129
        Me.LblMdlW1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblAb1
        '
        Me.LblAb1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAb1.Location = New System.Drawing.Point(435, 100)
        Me.LblAb1.Name = "LblAb1"
        Me.LblAb1.Size = New System.Drawing.Size(60, 19)
        Me.LblAb1.TabIndex = 128
        Me.LblAb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblOft1
        '
        Me.LblOft1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOft1.Location = New System.Drawing.Point(164, 100)
        Me.LblOft1.Name = "LblOft1"
        Me.LblOft1.Size = New System.Drawing.Size(60, 19)
        Me.LblOft1.TabIndex = 126
        Me.LblOft1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblAb2
        '
        Me.LblAb2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAb2.Location = New System.Drawing.Point(435, 139)
        Me.LblAb2.Name = "LblAb2"
        Me.LblAb2.Size = New System.Drawing.Size(60, 19)
        Me.LblAb2.TabIndex = 125
        Me.LblAb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMdlW3
        '
        Me.LblMdlW3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMdlW3.Location = New System.Drawing.Point(10, 178)
        Me.LblMdlW3.Name = "LblMdlW3"
        Me.LblMdlW3.Size = New System.Drawing.Size(122, 19)
        Me.LblMdlW3.TabIndex = 122
        Me.LblMdlW3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PicTitrW
        '
        Me.PicTitrW.Image = My.Resources.Resources.WCond1
        Me.PicTitrW.Location = New System.Drawing.Point(4, 10)
        Me.PicTitrW.Name = "PicTitrW"
        Me.PicTitrW.Size = New System.Drawing.Size(970, 83)
        Me.PicTitrW.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTitrW.TabIndex = 166
        Me.PicTitrW.TabStop = False
        '
        'PanelInfCond
        '
        Me.PanelInfCond.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.PanelInfCond.Controls.Add(Me.LblFPC4)
        Me.PanelInfCond.Controls.Add(Me.LblFPC3)
        Me.PanelInfCond.Controls.Add(Me.LblFPC2)
        Me.PanelInfCond.Controls.Add(Me.LblFPC1)
        Me.PanelInfCond.Controls.Add(Me.LblMF4)
        Me.PanelInfCond.Controls.Add(Me.LblMF3)
        Me.PanelInfCond.Controls.Add(Me.LblMF2)
        Me.PanelInfCond.Controls.Add(Me.LblMF1)
        Me.PanelInfCond.Controls.Add(Me.LblFV4)
        Me.PanelInfCond.Controls.Add(Me.LblCW4)
        Me.PanelInfCond.Controls.Add(Me.LblCV1)
        Me.PanelInfCond.Controls.Add(Me.LblCV3)
        Me.PanelInfCond.Controls.Add(Me.LblCV2)
        Me.PanelInfCond.Controls.Add(Me.LblCW2)
        Me.PanelInfCond.Controls.Add(Me.LblCW3)
        Me.PanelInfCond.Controls.Add(Me.LblCV4)
        Me.PanelInfCond.Controls.Add(Me.LblFV3)
        Me.PanelInfCond.Controls.Add(Me.LblCin4)
        Me.PanelInfCond.Controls.Add(Me.LblCin3)
        Me.PanelInfCond.Controls.Add(Me.LblCin2)
        Me.PanelInfCond.Controls.Add(Me.LblCi4)
        Me.PanelInfCond.Controls.Add(Me.LblCP3)
        Me.PanelInfCond.Controls.Add(Me.LblCP4)
        Me.PanelInfCond.Controls.Add(Me.LblFV2)
        Me.PanelInfCond.Controls.Add(Me.LblFV1)
        Me.PanelInfCond.Controls.Add(Me.LblCT4)
        Me.PanelInfCond.Controls.Add(Me.LblCW1)
        Me.PanelInfCond.Controls.Add(Me.LblCin1)
        Me.PanelInfCond.Controls.Add(Me.LblCi3)
        Me.PanelInfCond.Controls.Add(Me.LblCP2)
        Me.PanelInfCond.Controls.Add(Me.LblCi1)
        Me.PanelInfCond.Controls.Add(Me.LblCT2)
        Me.PanelInfCond.Controls.Add(Me.LblCP1)
        Me.PanelInfCond.Controls.Add(Me.LblCi2)
        Me.PanelInfCond.Controls.Add(Me.LblCT3)
        Me.PanelInfCond.Controls.Add(Me.LblCT1)
        Me.PanelInfCond.Controls.Add(Me.Khat7)
        Me.PanelInfCond.Controls.Add(Me.Khat8)
        Me.PanelInfCond.Controls.Add(Me.Khat9)
        Me.PanelInfCond.Controls.Add(Me.PicTitrCond)
        Me.PanelInfCond.Controls.Add(Me.LblCout3)
        Me.PanelInfCond.Controls.Add(Me.LblCout4)
        Me.PanelInfCond.Controls.Add(Me.LblCout2)
        Me.PanelInfCond.Controls.Add(Me.LblCout1)
        Me.PanelInfCond.Controls.Add(Me.LblCondMdl4)
        Me.PanelInfCond.Controls.Add(Me.LblCondMdl2)
        Me.PanelInfCond.Controls.Add(Me.LblCondMdl1)
        Me.PanelInfCond.Controls.Add(Me.LblCondMdl3)
        Me.PanelInfCond.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelInfCond.Location = New System.Drawing.Point(1, 1)
        Me.PanelInfCond.Name = "PanelInfCond"
        Me.PanelInfCond.Size = New System.Drawing.Size(979, 265)
        Me.PanelInfCond.TabIndex = 3
        Me.PanelInfCond.Visible = False
        '
        'LblFPC4
        '
        Me.LblFPC4.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblFPC4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFPC4.Location = New System.Drawing.Point(443, 209)
        Me.LblFPC4.Name = "LblFPC4"
        Me.LblFPC4.Size = New System.Drawing.Size(60, 20)
        Me.LblFPC4.TabIndex = 154
        Me.LblFPC4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFPC3
        '
        Me.LblFPC3.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblFPC3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFPC3.Location = New System.Drawing.Point(443, 170)
        Me.LblFPC3.Name = "LblFPC3"
        Me.LblFPC3.Size = New System.Drawing.Size(60, 20)
        Me.LblFPC3.TabIndex = 153
        Me.LblFPC3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFPC2
        '
        Me.LblFPC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblFPC2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFPC2.Location = New System.Drawing.Point(443, 131)
        Me.LblFPC2.Name = "LblFPC2"
        Me.LblFPC2.Size = New System.Drawing.Size(60, 20)
        Me.LblFPC2.TabIndex = 152
        Me.LblFPC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFPC1
        '
        Me.LblFPC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblFPC1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFPC1.Location = New System.Drawing.Point(443, 93)
        Me.LblFPC1.Name = "LblFPC1"
        Me.LblFPC1.Size = New System.Drawing.Size(60, 20)
        Me.LblFPC1.TabIndex = 151
        Me.LblFPC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMF4
        '
        Me.LblMF4.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblMF4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMF4.Location = New System.Drawing.Point(177, 210)
        Me.LblMF4.Name = "LblMF4"
        Me.LblMF4.Size = New System.Drawing.Size(59, 20)
        Me.LblMF4.TabIndex = 150
        Me.LblMF4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMF3
        '
        Me.LblMF3.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblMF3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMF3.Location = New System.Drawing.Point(177, 171)
        Me.LblMF3.Name = "LblMF3"
        Me.LblMF3.Size = New System.Drawing.Size(59, 20)
        Me.LblMF3.TabIndex = 149
        Me.LblMF3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMF2
        '
        Me.LblMF2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblMF2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMF2.Location = New System.Drawing.Point(177, 132)
        Me.LblMF2.Name = "LblMF2"
        Me.LblMF2.Size = New System.Drawing.Size(59, 20)
        Me.LblMF2.TabIndex = 148
        Me.LblMF2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMF1
        '
        Me.LblMF1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblMF1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMF1.Location = New System.Drawing.Point(204, 93)
        Me.LblMF1.Name = "LblMF1"
        Me.LblMF1.Size = New System.Drawing.Size(59, 20)
        Me.LblMF1.TabIndex = 147
        Me.LblMF1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFV4
        '
        Me.LblFV4.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblFV4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFV4.Location = New System.Drawing.Point(521, 210)
        Me.LblFV4.Name = "LblFV4"
        Me.LblFV4.Size = New System.Drawing.Size(60, 19)
        Me.LblFV4.TabIndex = 146
        Me.LblFV4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCW4
        '
        Me.LblCW4.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCW4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCW4.Location = New System.Drawing.Point(789, 210)
        Me.LblCW4.Name = "LblCW4"
        Me.LblCW4.Size = New System.Drawing.Size(60, 19)
        Me.LblCW4.TabIndex = 145
        Me.LblCW4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCV1
        '
        Me.LblCV1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCV1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCV1.Location = New System.Drawing.Point(703, 93)
        Me.LblCV1.Name = "LblCV1"
        Me.LblCV1.Size = New System.Drawing.Size(50, 19)
        Me.LblCV1.TabIndex = 144
        Me.LblCV1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCV3
        '
        Me.LblCV3.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCV3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCV3.Location = New System.Drawing.Point(703, 171)
        Me.LblCV3.Name = "LblCV3"
        Me.LblCV3.Size = New System.Drawing.Size(50, 19)
        Me.LblCV3.TabIndex = 143
        Me.LblCV3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCV2
        '
        Me.LblCV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCV2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCV2.Location = New System.Drawing.Point(703, 132)
        Me.LblCV2.Name = "LblCV2"
        Me.LblCV2.Size = New System.Drawing.Size(50, 19)
        Me.LblCV2.TabIndex = 142
        Me.LblCV2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCW2
        '
        Me.LblCW2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCW2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCW2.Location = New System.Drawing.Point(789, 132)
        Me.LblCW2.Name = "LblCW2"
        Me.LblCW2.Size = New System.Drawing.Size(60, 19)
        Me.LblCW2.TabIndex = 141
        Me.LblCW2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCW3
        '
        Me.LblCW3.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCW3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCW3.Location = New System.Drawing.Point(789, 171)
        Me.LblCW3.Name = "LblCW3"
        Me.LblCW3.Size = New System.Drawing.Size(60, 19)
        Me.LblCW3.TabIndex = 140
        Me.LblCW3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCV4
        '
        Me.LblCV4.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCV4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCV4.Location = New System.Drawing.Point(703, 210)
        Me.LblCV4.Name = "LblCV4"
        Me.LblCV4.Size = New System.Drawing.Size(50, 19)
        Me.LblCV4.TabIndex = 139
        Me.LblCV4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFV3
        '
        Me.LblFV3.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblFV3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFV3.Location = New System.Drawing.Point(521, 171)
        Me.LblFV3.Name = "LblFV3"
        Me.LblFV3.Size = New System.Drawing.Size(60, 19)
        Me.LblFV3.TabIndex = 138
        Me.LblFV3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCin4
        '
        Me.LblCin4.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCin4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCin4.Location = New System.Drawing.Point(860, 210)
        Me.LblCin4.Name = "LblCin4"
        Me.LblCin4.Size = New System.Drawing.Size(60, 19)
        Me.LblCin4.TabIndex = 137
        Me.LblCin4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCin3
        '
        Me.LblCin3.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCin3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCin3.Location = New System.Drawing.Point(861, 171)
        Me.LblCin3.Name = "LblCin3"
        Me.LblCin3.Size = New System.Drawing.Size(60, 19)
        Me.LblCin3.TabIndex = 136
        Me.LblCin3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCin2
        '
        Me.LblCin2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCin2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCin2.Location = New System.Drawing.Point(861, 132)
        Me.LblCin2.Name = "LblCin2"
        Me.LblCin2.Size = New System.Drawing.Size(60, 19)
        Me.LblCin2.TabIndex = 135
        Me.LblCin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCi4
        '
        Me.LblCi4.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCi4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCi4.Location = New System.Drawing.Point(605, 210)
        Me.LblCi4.Name = "LblCi4"
        Me.LblCi4.Size = New System.Drawing.Size(50, 19)
        Me.LblCi4.TabIndex = 134
        Me.LblCi4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCP3
        '
        Me.LblCP3.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCP3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCP3.Location = New System.Drawing.Point(368, 171)
        Me.LblCP3.Name = "LblCP3"
        Me.LblCP3.Size = New System.Drawing.Size(60, 19)
        Me.LblCP3.TabIndex = 133
        Me.LblCP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCP4
        '
        Me.LblCP4.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCP4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCP4.Location = New System.Drawing.Point(368, 210)
        Me.LblCP4.Name = "LblCP4"
        Me.LblCP4.Size = New System.Drawing.Size(60, 19)
        Me.LblCP4.TabIndex = 132
        Me.LblCP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFV2
        '
        Me.LblFV2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblFV2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFV2.Location = New System.Drawing.Point(521, 132)
        Me.LblFV2.Name = "LblFV2"
        Me.LblFV2.Size = New System.Drawing.Size(60, 19)
        Me.LblFV2.TabIndex = 131
        Me.LblFV2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFV1
        '
        Me.LblFV1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblFV1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFV1.Location = New System.Drawing.Point(521, 93)
        Me.LblFV1.Name = "LblFV1"
        Me.LblFV1.Size = New System.Drawing.Size(60, 19)
        Me.LblFV1.TabIndex = 130
        Me.LblFV1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCT4
        '
        Me.LblCT4.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCT4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCT4.Location = New System.Drawing.Point(275, 210)
        Me.LblCT4.Name = "LblCT4"
        Me.LblCT4.Size = New System.Drawing.Size(60, 19)
        Me.LblCT4.TabIndex = 129
        Me.LblCT4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCW1
        '
        Me.LblCW1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCW1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCW1.Location = New System.Drawing.Point(735, 93)
        Me.LblCW1.Name = "LblCW1"
        Me.LblCW1.Size = New System.Drawing.Size(60, 19)
        Me.LblCW1.TabIndex = 128
        Me.LblCW1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCin1
        '
        Me.LblCin1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCin1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCin1.Location = New System.Drawing.Point(819, 93)
        Me.LblCin1.Name = "LblCin1"
        Me.LblCin1.Size = New System.Drawing.Size(60, 19)
        Me.LblCin1.TabIndex = 127
        Me.LblCin1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCi3
        '
        Me.LblCi3.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCi3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCi3.Location = New System.Drawing.Point(605, 171)
        Me.LblCi3.Name = "LblCi3"
        Me.LblCi3.Size = New System.Drawing.Size(50, 19)
        Me.LblCi3.TabIndex = 126
        Me.LblCi3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCP2
        '
        Me.LblCP2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCP2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCP2.Location = New System.Drawing.Point(368, 132)
        Me.LblCP2.Name = "LblCP2"
        Me.LblCP2.Size = New System.Drawing.Size(60, 19)
        Me.LblCP2.TabIndex = 125
        Me.LblCP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCi1
        '
        Me.LblCi1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCi1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCi1.Location = New System.Drawing.Point(605, 93)
        Me.LblCi1.Name = "LblCi1"
        Me.LblCi1.Size = New System.Drawing.Size(50, 19)
        Me.LblCi1.TabIndex = 124
        Me.LblCi1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCT2
        '
        Me.LblCT2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCT2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCT2.Location = New System.Drawing.Point(275, 132)
        Me.LblCT2.Name = "LblCT2"
        Me.LblCT2.Size = New System.Drawing.Size(60, 19)
        Me.LblCT2.TabIndex = 123
        Me.LblCT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCP1
        '
        Me.LblCP1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCP1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCP1.Location = New System.Drawing.Point(368, 93)
        Me.LblCP1.Name = "LblCP1"
        Me.LblCP1.Size = New System.Drawing.Size(60, 19)
        Me.LblCP1.TabIndex = 122
        Me.LblCP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCi2
        '
        Me.LblCi2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCi2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCi2.Location = New System.Drawing.Point(605, 132)
        Me.LblCi2.Name = "LblCi2"
        Me.LblCi2.Size = New System.Drawing.Size(50, 19)
        Me.LblCi2.TabIndex = 121
        Me.LblCi2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCT3
        '
        Me.LblCT3.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCT3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCT3.Location = New System.Drawing.Point(275, 171)
        Me.LblCT3.Name = "LblCT3"
        Me.LblCT3.Size = New System.Drawing.Size(60, 19)
        Me.LblCT3.TabIndex = 120
        Me.LblCT3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCT1
        '
        Me.LblCT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCT1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCT1.Location = New System.Drawing.Point(275, 93)
        Me.LblCT1.Name = "LblCT1"
        Me.LblCT1.Size = New System.Drawing.Size(60, 19)
        Me.LblCT1.TabIndex = 119
        Me.LblCT1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Khat7
        '
        Me.Khat7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Khat7.Location = New System.Drawing.Point(17, 201)
        Me.Khat7.Name = "Khat7"
        Me.Khat7.Size = New System.Drawing.Size(970, 2)
        Me.Khat7.TabIndex = 118
        Me.Khat7.Text = "Label9"
        '
        'Khat8
        '
        Me.Khat8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Khat8.Location = New System.Drawing.Point(17, 161)
        Me.Khat8.Name = "Khat8"
        Me.Khat8.Size = New System.Drawing.Size(970, 2)
        Me.Khat8.TabIndex = 117
        Me.Khat8.Text = "Label8"
        '
        'Khat9
        '
        Me.Khat9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Khat9.Location = New System.Drawing.Point(17, 123)
        Me.Khat9.Name = "Khat9"
        Me.Khat9.Size = New System.Drawing.Size(970, 2)
        Me.Khat9.TabIndex = 116
        Me.Khat9.Text = "Label7"
        '
        'PicTitrCond
        '
        Me.PicTitrCond.Image = My.Resources.Resources.Cond3
        Me.PicTitrCond.Location = New System.Drawing.Point(17, 1)
        Me.PicTitrCond.Name = "PicTitrCond"
        Me.PicTitrCond.Size = New System.Drawing.Size(970, 83)
        Me.PicTitrCond.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTitrCond.TabIndex = 107
        Me.PicTitrCond.TabStop = False
        '
        'LblCout3
        '
        Me.LblCout3.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCout3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCout3.Location = New System.Drawing.Point(938, 172)
        Me.LblCout3.Name = "LblCout3"
        Me.LblCout3.Size = New System.Drawing.Size(45, 19)
        Me.LblCout3.TabIndex = 106
        Me.LblCout3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCout4
        '
        Me.LblCout4.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCout4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCout4.Location = New System.Drawing.Point(938, 211)
        Me.LblCout4.Name = "LblCout4"
        Me.LblCout4.Size = New System.Drawing.Size(45, 19)
        Me.LblCout4.TabIndex = 105
        Me.LblCout4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCout2
        '
        Me.LblCout2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCout2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCout2.Location = New System.Drawing.Point(938, 133)
        Me.LblCout2.Name = "LblCout2"
        Me.LblCout2.Size = New System.Drawing.Size(45, 19)
        Me.LblCout2.TabIndex = 103
        Me.LblCout2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCout1
        '
        Me.LblCout1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCout1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCout1.Location = New System.Drawing.Point(918, 94)
        Me.LblCout1.Name = "LblCout1"
        Me.LblCout1.Size = New System.Drawing.Size(45, 19)
        Me.LblCout1.TabIndex = 102
        Me.LblCout1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCondMdl4
        '
        Me.LblCondMdl4.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCondMdl4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCondMdl4.Location = New System.Drawing.Point(31, 211)
        Me.LblCondMdl4.Name = "LblCondMdl4"
        Me.LblCondMdl4.Size = New System.Drawing.Size(100, 19)
        Me.LblCondMdl4.TabIndex = 73
        Me.LblCondMdl4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblCondMdl2
        '
        Me.LblCondMdl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCondMdl2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCondMdl2.Location = New System.Drawing.Point(30, 133)
        Me.LblCondMdl2.Name = "LblCondMdl2"
        Me.LblCondMdl2.Size = New System.Drawing.Size(100, 19)
        Me.LblCondMdl2.TabIndex = 71
        Me.LblCondMdl2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblCondMdl1
        '
        Me.LblCondMdl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCondMdl1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCondMdl1.Location = New System.Drawing.Point(31, 94)
        Me.LblCondMdl1.Name = "LblCondMdl1"
        Me.LblCondMdl1.Size = New System.Drawing.Size(100, 19)
        Me.LblCondMdl1.TabIndex = 70
        Me.LblCondMdl1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblCondMdl3
        '
        Me.LblCondMdl3.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.LblCondMdl3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCondMdl3.Location = New System.Drawing.Point(31, 172)
        Me.LblCondMdl3.Name = "LblCondMdl3"
        Me.LblCondMdl3.Size = New System.Drawing.Size(100, 19)
        Me.LblCondMdl3.TabIndex = 1
        Me.LblCondMdl3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelInfEvap
        '
        Me.PanelInfEvap.Controls.Add(Me.Khat1)
        Me.PanelInfEvap.Controls.Add(Me.Khat2)
        Me.PanelInfEvap.Controls.Add(Me.Khat3)
        Me.PanelInfEvap.Controls.Add(Me.LblEout3)
        Me.PanelInfEvap.Controls.Add(Me.LblEout4)
        Me.PanelInfEvap.Controls.Add(Me.LblDP1)
        Me.PanelInfEvap.Controls.Add(Me.LblEout2)
        Me.PanelInfEvap.Controls.Add(Me.LblEout1)
        Me.PanelInfEvap.Controls.Add(Me.Lbli4)
        Me.PanelInfEvap.Controls.Add(Me.LblDV1)
        Me.PanelInfEvap.Controls.Add(Me.LblEW4)
        Me.PanelInfEvap.Controls.Add(Me.LblDP2)
        Me.PanelInfEvap.Controls.Add(Me.LblEV1)
        Me.PanelInfEvap.Controls.Add(Me.LblEV3)
        Me.PanelInfEvap.Controls.Add(Me.LblEV2)
        Me.PanelInfEvap.Controls.Add(Me.LblEW2)
        Me.PanelInfEvap.Controls.Add(Me.LblEW3)
        Me.PanelInfEvap.Controls.Add(Me.LblEV4)
        Me.PanelInfEvap.Controls.Add(Me.LblDP3)
        Me.PanelInfEvap.Controls.Add(Me.Lbli3)
        Me.PanelInfEvap.Controls.Add(Me.LblEin4)
        Me.PanelInfEvap.Controls.Add(Me.LblEin3)
        Me.PanelInfEvap.Controls.Add(Me.LblDV4)
        Me.PanelInfEvap.Controls.Add(Me.LblEin2)
        Me.PanelInfEvap.Controls.Add(Me.LblEFP4)
        Me.PanelInfEvap.Controls.Add(Me.LblDV3)
        Me.PanelInfEvap.Controls.Add(Me.LblDP4)
        Me.PanelInfEvap.Controls.Add(Me.LblEH3)
        Me.PanelInfEvap.Controls.Add(Me.LblEH4)
        Me.PanelInfEvap.Controls.Add(Me.Lbli2)
        Me.PanelInfEvap.Controls.Add(Me.Lbli1)
        Me.PanelInfEvap.Controls.Add(Me.LblET4)
        Me.PanelInfEvap.Controls.Add(Me.LblDV2)
        Me.PanelInfEvap.Controls.Add(Me.LblEW1)
        Me.PanelInfEvap.Controls.Add(Me.LblEin)
        Me.PanelInfEvap.Controls.Add(Me.LblEFP3)
        Me.PanelInfEvap.Controls.Add(Me.LblEvapMdl4)
        Me.PanelInfEvap.Controls.Add(Me.LblEH2)
        Me.PanelInfEvap.Controls.Add(Me.LblEvapMdl2)
        Me.PanelInfEvap.Controls.Add(Me.LblEvapMdl1)
        Me.PanelInfEvap.Controls.Add(Me.LblEFP1)
        Me.PanelInfEvap.Controls.Add(Me.LblET2)
        Me.PanelInfEvap.Controls.Add(Me.LblEH1)
        Me.PanelInfEvap.Controls.Add(Me.LblEFP2)
        Me.PanelInfEvap.Controls.Add(Me.LblET3)
        Me.PanelInfEvap.Controls.Add(Me.LblET1)
        Me.PanelInfEvap.Controls.Add(Me.LblEvapMdl3)
        Me.PanelInfEvap.Controls.Add(Me.PicTitrEvap)
        Me.PanelInfEvap.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelInfEvap.Location = New System.Drawing.Point(0, 1)
        Me.PanelInfEvap.Name = "PanelInfEvap"
        Me.PanelInfEvap.Size = New System.Drawing.Size(979, 265)
        Me.PanelInfEvap.TabIndex = 0
        Me.PanelInfEvap.Visible = False
        '
        'Khat1
        '
        Me.Khat1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Khat1.Location = New System.Drawing.Point(17, 197)
        Me.Khat1.Name = "Khat1"
        Me.Khat1.Size = New System.Drawing.Size(970, 2)
        Me.Khat1.TabIndex = 121
        Me.Khat1.Text = "Label10"
        '
        'Khat2
        '
        Me.Khat2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Khat2.Location = New System.Drawing.Point(17, 157)
        Me.Khat2.Name = "Khat2"
        Me.Khat2.Size = New System.Drawing.Size(970, 2)
        Me.Khat2.TabIndex = 120
        Me.Khat2.Text = "Label11"
        '
        'Khat3
        '
        Me.Khat3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Khat3.Location = New System.Drawing.Point(17, 119)
        Me.Khat3.Name = "Khat3"
        Me.Khat3.Size = New System.Drawing.Size(970, 2)
        Me.Khat3.TabIndex = 119
        Me.Khat3.Text = "Label12"
        '
        'LblEout3
        '
        Me.LblEout3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEout3.Location = New System.Drawing.Point(936, 169)
        Me.LblEout3.Name = "LblEout3"
        Me.LblEout3.Size = New System.Drawing.Size(50, 19)
        Me.LblEout3.TabIndex = 106
        Me.LblEout3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEout4
        '
        Me.LblEout4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEout4.Location = New System.Drawing.Point(936, 208)
        Me.LblEout4.Name = "LblEout4"
        Me.LblEout4.Size = New System.Drawing.Size(50, 19)
        Me.LblEout4.TabIndex = 105
        Me.LblEout4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDP1
        '
        Me.LblDP1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDP1.Location = New System.Drawing.Point(608, 91)
        Me.LblDP1.Name = "LblDP1"
        Me.LblDP1.Size = New System.Drawing.Size(50, 19)
        Me.LblDP1.TabIndex = 104
        Me.LblDP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEout2
        '
        Me.LblEout2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEout2.Location = New System.Drawing.Point(936, 130)
        Me.LblEout2.Name = "LblEout2"
        Me.LblEout2.Size = New System.Drawing.Size(50, 19)
        Me.LblEout2.TabIndex = 103
        Me.LblEout2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEout1
        '
        Me.LblEout1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEout1.Location = New System.Drawing.Point(936, 91)
        Me.LblEout1.Name = "LblEout1"
        Me.LblEout1.Size = New System.Drawing.Size(50, 19)
        Me.LblEout1.TabIndex = 102
        Me.LblEout1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbli4
        '
        Me.Lbli4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbli4.Location = New System.Drawing.Point(369, 208)
        Me.Lbli4.Name = "Lbli4"
        Me.Lbli4.Size = New System.Drawing.Size(50, 19)
        Me.Lbli4.TabIndex = 101
        Me.Lbli4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDV1
        '
        Me.LblDV1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDV1.Location = New System.Drawing.Point(530, 91)
        Me.LblDV1.Name = "LblDV1"
        Me.LblDV1.Size = New System.Drawing.Size(50, 19)
        Me.LblDV1.TabIndex = 100
        Me.LblDV1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEW4
        '
        Me.LblEW4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEW4.Location = New System.Drawing.Point(797, 208)
        Me.LblEW4.Name = "LblEW4"
        Me.LblEW4.Size = New System.Drawing.Size(50, 19)
        Me.LblEW4.TabIndex = 99
        Me.LblEW4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDP2
        '
        Me.LblDP2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDP2.Location = New System.Drawing.Point(608, 130)
        Me.LblDP2.Name = "LblDP2"
        Me.LblDP2.Size = New System.Drawing.Size(50, 19)
        Me.LblDP2.TabIndex = 98
        Me.LblDP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEV1
        '
        Me.LblEV1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEV1.Location = New System.Drawing.Point(706, 91)
        Me.LblEV1.Name = "LblEV1"
        Me.LblEV1.Size = New System.Drawing.Size(50, 19)
        Me.LblEV1.TabIndex = 97
        Me.LblEV1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEV3
        '
        Me.LblEV3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEV3.Location = New System.Drawing.Point(706, 169)
        Me.LblEV3.Name = "LblEV3"
        Me.LblEV3.Size = New System.Drawing.Size(50, 19)
        Me.LblEV3.TabIndex = 96
        Me.LblEV3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEV2
        '
        Me.LblEV2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEV2.Location = New System.Drawing.Point(706, 130)
        Me.LblEV2.Name = "LblEV2"
        Me.LblEV2.Size = New System.Drawing.Size(50, 19)
        Me.LblEV2.TabIndex = 95
        Me.LblEV2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEW2
        '
        Me.LblEW2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEW2.Location = New System.Drawing.Point(797, 130)
        Me.LblEW2.Name = "LblEW2"
        Me.LblEW2.Size = New System.Drawing.Size(50, 19)
        Me.LblEW2.TabIndex = 94
        Me.LblEW2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEW3
        '
        Me.LblEW3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEW3.Location = New System.Drawing.Point(797, 169)
        Me.LblEW3.Name = "LblEW3"
        Me.LblEW3.Size = New System.Drawing.Size(50, 19)
        Me.LblEW3.TabIndex = 93
        Me.LblEW3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEV4
        '
        Me.LblEV4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEV4.Location = New System.Drawing.Point(706, 208)
        Me.LblEV4.Name = "LblEV4"
        Me.LblEV4.Size = New System.Drawing.Size(50, 19)
        Me.LblEV4.TabIndex = 92
        Me.LblEV4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDP3
        '
        Me.LblDP3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDP3.Location = New System.Drawing.Point(608, 169)
        Me.LblDP3.Name = "LblDP3"
        Me.LblDP3.Size = New System.Drawing.Size(50, 19)
        Me.LblDP3.TabIndex = 91
        Me.LblDP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbli3
        '
        Me.Lbli3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbli3.Location = New System.Drawing.Point(369, 169)
        Me.Lbli3.Name = "Lbli3"
        Me.Lbli3.Size = New System.Drawing.Size(50, 19)
        Me.Lbli3.TabIndex = 90
        Me.Lbli3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEin4
        '
        Me.LblEin4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEin4.Location = New System.Drawing.Point(866, 208)
        Me.LblEin4.Name = "LblEin4"
        Me.LblEin4.Size = New System.Drawing.Size(50, 19)
        Me.LblEin4.TabIndex = 89
        Me.LblEin4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEin3
        '
        Me.LblEin3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEin3.Location = New System.Drawing.Point(867, 169)
        Me.LblEin3.Name = "LblEin3"
        Me.LblEin3.Size = New System.Drawing.Size(50, 19)
        Me.LblEin3.TabIndex = 88
        Me.LblEin3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDV4
        '
        Me.LblDV4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDV4.Location = New System.Drawing.Point(533, 208)
        Me.LblDV4.Name = "LblDV4"
        Me.LblDV4.Size = New System.Drawing.Size(50, 19)
        Me.LblDV4.TabIndex = 87
        Me.LblDV4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEin2
        '
        Me.LblEin2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEin2.Location = New System.Drawing.Point(867, 130)
        Me.LblEin2.Name = "LblEin2"
        Me.LblEin2.Size = New System.Drawing.Size(50, 19)
        Me.LblEin2.TabIndex = 86
        Me.LblEin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEFP4
        '
        Me.LblEFP4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEFP4.Location = New System.Drawing.Point(443, 208)
        Me.LblEFP4.Name = "LblEFP4"
        Me.LblEFP4.Size = New System.Drawing.Size(50, 19)
        Me.LblEFP4.TabIndex = 85
        Me.LblEFP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDV3
        '
        Me.LblDV3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDV3.Location = New System.Drawing.Point(533, 169)
        Me.LblDV3.Name = "LblDV3"
        Me.LblDV3.Size = New System.Drawing.Size(50, 19)
        Me.LblDV3.TabIndex = 84
        Me.LblDV3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDP4
        '
        Me.LblDP4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDP4.Location = New System.Drawing.Point(608, 208)
        Me.LblDP4.Name = "LblDP4"
        Me.LblDP4.Size = New System.Drawing.Size(50, 19)
        Me.LblDP4.TabIndex = 83
        Me.LblDP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEH3
        '
        Me.LblEH3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEH3.Location = New System.Drawing.Point(263, 169)
        Me.LblEH3.Name = "LblEH3"
        Me.LblEH3.Size = New System.Drawing.Size(60, 19)
        Me.LblEH3.TabIndex = 82
        Me.LblEH3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEH4
        '
        Me.LblEH4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEH4.Location = New System.Drawing.Point(263, 208)
        Me.LblEH4.Name = "LblEH4"
        Me.LblEH4.Size = New System.Drawing.Size(60, 19)
        Me.LblEH4.TabIndex = 81
        Me.LblEH4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbli2
        '
        Me.Lbli2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbli2.Location = New System.Drawing.Point(369, 130)
        Me.Lbli2.Name = "Lbli2"
        Me.Lbli2.Size = New System.Drawing.Size(50, 19)
        Me.Lbli2.TabIndex = 80
        Me.Lbli2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbli1
        '
        Me.Lbli1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbli1.Location = New System.Drawing.Point(369, 91)
        Me.Lbli1.Name = "Lbli1"
        Me.Lbli1.Size = New System.Drawing.Size(50, 19)
        Me.Lbli1.TabIndex = 79
        Me.Lbli1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblET4
        '
        Me.LblET4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblET4.Location = New System.Drawing.Point(157, 208)
        Me.LblET4.Name = "LblET4"
        Me.LblET4.Size = New System.Drawing.Size(66, 19)
        Me.LblET4.TabIndex = 78
        Me.LblET4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDV2
        '
        Me.LblDV2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDV2.Location = New System.Drawing.Point(533, 130)
        Me.LblDV2.Name = "LblDV2"
        Me.LblDV2.Size = New System.Drawing.Size(50, 19)
        Me.LblDV2.TabIndex = 77
        Me.LblDV2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEW1
        '
        Me.LblEW1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEW1.Location = New System.Drawing.Point(797, 91)
        Me.LblEW1.Name = "LblEW1"
        Me.LblEW1.Size = New System.Drawing.Size(50, 19)
        Me.LblEW1.TabIndex = 76
        Me.LblEW1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEin
        '
        Me.LblEin.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEin.Location = New System.Drawing.Point(866, 91)
        Me.LblEin.Name = "LblEin"
        Me.LblEin.Size = New System.Drawing.Size(50, 19)
        Me.LblEin.TabIndex = 75
        Me.LblEin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEFP3
        '
        Me.LblEFP3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEFP3.Location = New System.Drawing.Point(443, 169)
        Me.LblEFP3.Name = "LblEFP3"
        Me.LblEFP3.Size = New System.Drawing.Size(50, 19)
        Me.LblEFP3.TabIndex = 74
        Me.LblEFP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEvapMdl4
        '
        Me.LblEvapMdl4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEvapMdl4.Location = New System.Drawing.Point(23, 208)
        Me.LblEvapMdl4.Name = "LblEvapMdl4"
        Me.LblEvapMdl4.Size = New System.Drawing.Size(122, 19)
        Me.LblEvapMdl4.TabIndex = 73
        Me.LblEvapMdl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEH2
        '
        Me.LblEH2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEH2.Location = New System.Drawing.Point(263, 130)
        Me.LblEH2.Name = "LblEH2"
        Me.LblEH2.Size = New System.Drawing.Size(60, 19)
        Me.LblEH2.TabIndex = 72
        Me.LblEH2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEvapMdl2
        '
        Me.LblEvapMdl2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEvapMdl2.Location = New System.Drawing.Point(23, 130)
        Me.LblEvapMdl2.Name = "LblEvapMdl2"
        Me.LblEvapMdl2.Size = New System.Drawing.Size(122, 19)
        Me.LblEvapMdl2.TabIndex = 71
        Me.LblEvapMdl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEvapMdl1
        '
        Me.LblEvapMdl1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEvapMdl1.Location = New System.Drawing.Point(23, 91)
        Me.LblEvapMdl1.Name = "LblEvapMdl1"
        Me.LblEvapMdl1.Size = New System.Drawing.Size(122, 19)
        Me.LblEvapMdl1.TabIndex = 70
        Me.LblEvapMdl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEFP1
        '
        Me.LblEFP1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEFP1.Location = New System.Drawing.Point(443, 91)
        Me.LblEFP1.Name = "LblEFP1"
        Me.LblEFP1.Size = New System.Drawing.Size(50, 19)
        Me.LblEFP1.TabIndex = 69
        Me.LblEFP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblET2
        '
        Me.LblET2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblET2.Location = New System.Drawing.Point(157, 130)
        Me.LblET2.Name = "LblET2"
        Me.LblET2.Size = New System.Drawing.Size(66, 19)
        Me.LblET2.TabIndex = 68
        Me.LblET2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEH1
        '
        Me.LblEH1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEH1.Location = New System.Drawing.Point(263, 91)
        Me.LblEH1.Name = "LblEH1"
        Me.LblEH1.Size = New System.Drawing.Size(60, 19)
        Me.LblEH1.TabIndex = 67
        Me.LblEH1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEFP2
        '
        Me.LblEFP2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEFP2.Location = New System.Drawing.Point(443, 130)
        Me.LblEFP2.Name = "LblEFP2"
        Me.LblEFP2.Size = New System.Drawing.Size(50, 19)
        Me.LblEFP2.TabIndex = 66
        Me.LblEFP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblET3
        '
        Me.LblET3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblET3.Location = New System.Drawing.Point(157, 169)
        Me.LblET3.Name = "LblET3"
        Me.LblET3.Size = New System.Drawing.Size(66, 19)
        Me.LblET3.TabIndex = 65
        Me.LblET3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblET1
        '
        Me.LblET1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblET1.Location = New System.Drawing.Point(157, 91)
        Me.LblET1.Name = "LblET1"
        Me.LblET1.Size = New System.Drawing.Size(66, 19)
        Me.LblET1.TabIndex = 64
        Me.LblET1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblEvapMdl3
        '
        Me.LblEvapMdl3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEvapMdl3.Location = New System.Drawing.Point(23, 169)
        Me.LblEvapMdl3.Name = "LblEvapMdl3"
        Me.LblEvapMdl3.Size = New System.Drawing.Size(122, 19)
        Me.LblEvapMdl3.TabIndex = 1
        Me.LblEvapMdl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PicTitrEvap
        '
        Me.PicTitrEvap.Image = My.Resources.Resources.Evap2
        Me.PicTitrEvap.Location = New System.Drawing.Point(17, 1)
        Me.PicTitrEvap.Name = "PicTitrEvap"
        Me.PicTitrEvap.Size = New System.Drawing.Size(970, 83)
        Me.PicTitrEvap.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTitrEvap.TabIndex = 107
        Me.PicTitrEvap.TabStop = False
        '
        'Table
        '
        Me.Table.ColumnCount = 2
        Me.Table.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 824.0!))
        Me.Table.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 154.0!))
        Me.Table.Controls.Add(Me.PicAbaad1, 0, 0)
        Me.Table.Controls.Add(Me.LblAbaad1, 1, 0)
        Me.Table.Controls.Add(Me.LblAbaad2, 1, 1)
        Me.Table.Controls.Add(Me.LblAbaad3, 1, 2)
        Me.Table.Controls.Add(Me.LblAbaad4, 1, 3)
        Me.Table.Controls.Add(Me.PicAbaad2, 0, 1)
        Me.Table.Controls.Add(Me.PicAbaad3, 0, 2)
        Me.Table.Controls.Add(Me.PicAbaad4, 0, 3)
        Me.Table.Location = New System.Drawing.Point(1, 1)
        Me.Table.Name = "Table"
        Me.Table.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Table.RowCount = 4
        Me.Table.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 220.0!))
        Me.Table.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 220.0!))
        Me.Table.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 220.0!))
        Me.Table.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 220.0!))
        Me.Table.Size = New System.Drawing.Size(978, 880)
        Me.Table.TabIndex = 2
        Me.Table.Visible = False
        '
        'PicAbaad1
        '
        Me.PicAbaad1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PicAbaad1.Image = My.Resources.Resources._1540
        Me.PicAbaad1.Location = New System.Drawing.Point(154, 10)
        Me.PicAbaad1.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAbaad1.Name = "PicAbaad1"
        Me.PicAbaad1.Size = New System.Drawing.Size(819, 200)
        Me.PicAbaad1.TabIndex = 1
        Me.PicAbaad1.TabStop = False
        '
        'LblAbaad1
        '
        Me.LblAbaad1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAbaad1.AutoSize = True
        Me.LblAbaad1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAbaad1.Location = New System.Drawing.Point(77, 100)
        Me.LblAbaad1.Name = "LblAbaad1"
        Me.LblAbaad1.Size = New System.Drawing.Size(0, 19)
        Me.LblAbaad1.TabIndex = 2
        '
        'LblAbaad2
        '
        Me.LblAbaad2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAbaad2.AutoSize = True
        Me.LblAbaad2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAbaad2.Location = New System.Drawing.Point(77, 320)
        Me.LblAbaad2.Name = "LblAbaad2"
        Me.LblAbaad2.Size = New System.Drawing.Size(0, 19)
        Me.LblAbaad2.TabIndex = 3
        '
        'LblAbaad3
        '
        Me.LblAbaad3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAbaad3.AutoSize = True
        Me.LblAbaad3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAbaad3.Location = New System.Drawing.Point(77, 540)
        Me.LblAbaad3.Name = "LblAbaad3"
        Me.LblAbaad3.Size = New System.Drawing.Size(0, 19)
        Me.LblAbaad3.TabIndex = 4
        '
        'LblAbaad4
        '
        Me.LblAbaad4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAbaad4.AutoSize = True
        Me.LblAbaad4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAbaad4.Location = New System.Drawing.Point(77, 760)
        Me.LblAbaad4.Name = "LblAbaad4"
        Me.LblAbaad4.Size = New System.Drawing.Size(0, 19)
        Me.LblAbaad4.TabIndex = 5
        '
        'PicAbaad2
        '
        Me.PicAbaad2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PicAbaad2.Image = My.Resources.Resources.C52
        Me.PicAbaad2.Location = New System.Drawing.Point(154, 230)
        Me.PicAbaad2.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAbaad2.Name = "PicAbaad2"
        Me.PicAbaad2.Size = New System.Drawing.Size(819, 200)
        Me.PicAbaad2.TabIndex = 6
        Me.PicAbaad2.TabStop = False
        '
        'PicAbaad3
        '
        Me.PicAbaad3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PicAbaad3.Image = My.Resources.Resources.C53
        Me.PicAbaad3.Location = New System.Drawing.Point(154, 450)
        Me.PicAbaad3.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAbaad3.Name = "PicAbaad3"
        Me.PicAbaad3.Size = New System.Drawing.Size(819, 200)
        Me.PicAbaad3.TabIndex = 7
        Me.PicAbaad3.TabStop = False
        '
        'PicAbaad4
        '
        Me.PicAbaad4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PicAbaad4.Image = My.Resources.Resources.T2E21
        Me.PicAbaad4.Location = New System.Drawing.Point(154, 670)
        Me.PicAbaad4.Margin = New System.Windows.Forms.Padding(0)
        Me.PicAbaad4.Name = "PicAbaad4"
        Me.PicAbaad4.Size = New System.Drawing.Size(819, 200)
        Me.PicAbaad4.TabIndex = 8
        Me.PicAbaad4.TabStop = False
        '
        'MnuJavab
        '
        Me.MnuJavab.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.MnuJavab.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MnuJavab.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MnuJavab.Location = New System.Drawing.Point(0, 0)
        Me.MnuJavab.Name = "MnuJavab"
        Me.MnuJavab.Size = New System.Drawing.Size(1018, 24)
        Me.MnuJavab.TabIndex = 151
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowStartPageToolStripMenuItem, Me.ClientInformationToolStripMenuItem, Me.PrintToolStripMenuItem, Me.CloseToolStripMenuItem})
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
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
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
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("B Koodak", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.Location = New System.Drawing.Point(114, 658)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(140, 33)
        Me.Button1.TabIndex = 152
        Me.Button1.Text = "بازگشت به صفحه اصلی"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PicTitr
        '
        Me.PicTitr.Image = My.Resources.Resources.TitrWCond
        Me.PicTitr.Location = New System.Drawing.Point(-1, 23)
        Me.PicTitr.Name = "PicTitr"
        Me.PicTitr.Size = New System.Drawing.Size(1019, 68)
        Me.PicTitr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicTitr.TabIndex = 114
        Me.PicTitr.TabStop = False
        '
        'BtnDim
        '
        Me.BtnDim.BackgroundImage = CType(resources.GetObject("BtnDim.BackgroundImage"), System.Drawing.Image)
        Me.BtnDim.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDim.Location = New System.Drawing.Point(926, 262)
        Me.BtnDim.Name = "BtnDim"
        Me.BtnDim.Size = New System.Drawing.Size(84, 51)
        Me.BtnDim.TabIndex = 3
        Me.BtnDim.Tag = ""
        Me.BtnDim.UseVisualStyleBackColor = True
        '
        'BtnInf
        '
        Me.BtnInf.BackgroundImage = CType(resources.GetObject("BtnInf.BackgroundImage"), System.Drawing.Image)
        Me.BtnInf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BtnInf.Location = New System.Drawing.Point(926, 319)
        Me.BtnInf.Name = "BtnInf"
        Me.BtnInf.Size = New System.Drawing.Size(84, 50)
        Me.BtnInf.TabIndex = 4
        Me.BtnInf.Tag = ""
        Me.BtnInf.UseVisualStyleBackColor = True
        '
        'PicAks
        '
        Me.PicAks.Image = My.Resources.Resources.CondW
        Me.PicAks.Location = New System.Drawing.Point(9, 200)
        Me.PicAks.Name = "PicAks"
        Me.PicAks.Size = New System.Drawing.Size(236, 177)
        Me.PicAks.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicAks.TabIndex = 112
        Me.PicAks.TabStop = False
        '
        'PicHeader
        '
        Me.PicHeader.Image = My.Resources.Resources.HCWE2
        Me.PicHeader.Location = New System.Drawing.Point(253, 206)
        Me.PicHeader.Name = "PicHeader"
        Me.PicHeader.Size = New System.Drawing.Size(661, 66)
        Me.PicHeader.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicHeader.TabIndex = 113
        Me.PicHeader.TabStop = False
        '
        'FrmJavab
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.ClientSize = New System.Drawing.Size(1018, 695)
        Me.Controls.Add(Me.PanelAbaad)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MnuJavab)
        Me.Controls.Add(Me.TxtF4)
        Me.Controls.Add(Me.TxtF3)
        Me.Controls.Add(Me.TxtF2)
        Me.Controls.Add(Me.TxtF1)
        Me.Controls.Add(Me.TxtFanNo1)
        Me.Controls.Add(Me.TxtMdl1)
        Me.Controls.Add(Me.TxtFanNo2)
        Me.Controls.Add(Me.TxtMdl2)
        Me.Controls.Add(Me.PicTitr)
        Me.Controls.Add(Me.TxtFanDia4)
        Me.Controls.Add(Me.TxtSath2)
        Me.Controls.Add(Me.TxtSath1)
        Me.Controls.Add(Me.TxtCap4)
        Me.Controls.Add(Me.TxtHava2)
        Me.Controls.Add(Me.TxtCap3)
        Me.Controls.Add(Me.BtnDim)
        Me.Controls.Add(Me.TxtCap2)
        Me.Controls.Add(Me.TxtHava3)
        Me.Controls.Add(Me.TxtNo4)
        Me.Controls.Add(Me.BtnInf)
        Me.Controls.Add(Me.TxtFanDia3)
        Me.Controls.Add(Me.TxtHava4)
        Me.Controls.Add(Me.PicAks)
        Me.Controls.Add(Me.TxtMdl4)
        Me.Controls.Add(Me.PicHeader)
        Me.Controls.Add(Me.TxtMdl3)
        Me.Controls.Add(Me.BtnCond_Jav)
        Me.Controls.Add(Me.TxtHava1)
        Me.Controls.Add(Me.BtnCancel_Jav)
        Me.Controls.Add(Me.BtnRet)
        Me.Controls.Add(Me.TxtCap1)
        Me.Controls.Add(Me.TxtSath3)
        Me.Controls.Add(Me.TxtNo1)
        Me.Controls.Add(Me.TxtNo2)
        Me.Controls.Add(Me.TxtNo3)
        Me.Controls.Add(Me.TxtSath4)
        Me.Controls.Add(Me.TxtFanDia1)
        Me.Controls.Add(Me.TxtFanDia2)
        Me.Controls.Add(Me.TxtFanNo3)
        Me.Controls.Add(Me.TxtFanNo4)
        Me.Controls.Add(Me.GrpJavab)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MnuJavab
        Me.MaximizeBox = False
        Me.Name = "FrmJavab"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CYRERIO Suggested Units"
        Me.GrpJavab.ResumeLayout(False)
        Me.GrpJavab.PerformLayout()
        Me.PanelAbaad.ResumeLayout(False)
        Me.PanelInfWCond.ResumeLayout(False)
        CType(Me.PicTitrW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelInfCond.ResumeLayout(False)
        CType(Me.PicTitrCond, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelInfEvap.ResumeLayout(False)
        CType(Me.PicTitrEvap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Table.ResumeLayout(False)
        Me.Table.PerformLayout()
        CType(Me.PicAbaad1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAbaad2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAbaad3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAbaad4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MnuJavab.ResumeLayout(False)
        Me.MnuJavab.PerformLayout()
        CType(Me.PicTitr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
