<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrint
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPrint))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LblMdl = New System.Windows.Forms.Label()
        Me.TxtC1 = New System.Windows.Forms.TextBox()
        Me.TxtC3 = New System.Windows.Forms.TextBox()
        Me.TxtC5 = New System.Windows.Forms.TextBox()
        Me.TxtC6 = New System.Windows.Forms.TextBox()
        Me.TxtC4 = New System.Windows.Forms.TextBox()
        Me.TxtC2 = New System.Windows.Forms.TextBox()
        Me.LblC1 = New System.Windows.Forms.Label()
        Me.LblC3 = New System.Windows.Forms.Label()
        Me.LblC5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LblC4 = New System.Windows.Forms.Label()
        Me.LblC6 = New System.Windows.Forms.Label()
        Me.GrpD = New System.Windows.Forms.GroupBox()
        Me.TxtD1 = New System.Windows.Forms.TextBox()
        Me.LblD1 = New System.Windows.Forms.Label()
        Me.TxtD2 = New System.Windows.Forms.TextBox()
        Me.LblD2 = New System.Windows.Forms.Label()
        Me.TxtF3 = New System.Windows.Forms.TextBox()
        Me.TxtF2 = New System.Windows.Forms.TextBox()
        Me.TxtF1 = New System.Windows.Forms.TextBox()
        Me.LblF3 = New System.Windows.Forms.Label()
        Me.LblF2 = New System.Windows.Forms.Label()
        Me.LblF1 = New System.Windows.Forms.Label()
        Me.GrpW = New System.Windows.Forms.GroupBox()
        Me.TxtW3 = New System.Windows.Forms.TextBox()
        Me.TxtW1 = New System.Windows.Forms.TextBox()
        Me.TxtW2 = New System.Windows.Forms.TextBox()
        Me.TxtW5 = New System.Windows.Forms.TextBox()
        Me.TxtW4 = New System.Windows.Forms.TextBox()
        Me.LblW1 = New System.Windows.Forms.Label()
        Me.LblW2 = New System.Windows.Forms.Label()
        Me.LblW3 = New System.Windows.Forms.Label()
        Me.LblW4 = New System.Windows.Forms.Label()
        Me.LblW5 = New System.Windows.Forms.Label()
        Me.TxtF4 = New System.Windows.Forms.TextBox()
        Me.GrpF = New System.Windows.Forms.GroupBox()
        Me.LblF4 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TxtU1 = New System.Windows.Forms.TextBox()
        Me.TxtU2 = New System.Windows.Forms.TextBox()
        Me.TxtU3 = New System.Windows.Forms.TextBox()
        Me.TxtU4 = New System.Windows.Forms.TextBox()
        Me.TxtU5 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LblU2 = New System.Windows.Forms.Label()
        Me.LblU3 = New System.Windows.Forms.Label()
        Me.LblU4 = New System.Windows.Forms.Label()
        Me.LblU5 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TxtP1 = New System.Windows.Forms.TextBox()
        Me.TxtP3 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TxtP4 = New System.Windows.Forms.TextBox()
        Me.TxtP2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtP5 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TxtDate = New System.Windows.Forms.TextBox()
        Me.Pif = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        Me.GrpD.SuspendLayout()
        Me.GrpW.SuspendLayout()
        Me.GrpF.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LblMdl)
        Me.GroupBox1.Controls.Add(Me.TxtC1)
        Me.GroupBox1.Controls.Add(Me.TxtC3)
        Me.GroupBox1.Controls.Add(Me.TxtC5)
        Me.GroupBox1.Controls.Add(Me.TxtC6)
        Me.GroupBox1.Controls.Add(Me.TxtC4)
        Me.GroupBox1.Controls.Add(Me.TxtC2)
        Me.GroupBox1.Controls.Add(Me.LblC1)
        Me.GroupBox1.Controls.Add(Me.LblC3)
        Me.GroupBox1.Controls.Add(Me.LblC5)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.LblC4)
        Me.GroupBox1.Controls.Add(Me.LblC6)
        Me.GroupBox1.Font = New System.Drawing.Font("B Koodak", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 177)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox1.Size = New System.Drawing.Size(727, 100)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "شرایط انتخاب دستگاه"
        '
        'LblMdl
        '
        Me.LblMdl.AutoSize = True
        Me.LblMdl.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMdl.Location = New System.Drawing.Point(328, -3)
        Me.LblMdl.Name = "LblMdl"
        Me.LblMdl.Size = New System.Drawing.Size(0, 19)
        Me.LblMdl.TabIndex = 7
        '
        'TxtC1
        '
        Me.TxtC1.BackColor = System.Drawing.Color.White
        Me.TxtC1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC1.Location = New System.Drawing.Point(470, 32)
        Me.TxtC1.Name = "TxtC1"
        Me.TxtC1.ReadOnly = True
        Me.TxtC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtC1.Size = New System.Drawing.Size(142, 16)
        Me.TxtC1.TabIndex = 10
        Me.TxtC1.Text = "12 cm"
        Me.TxtC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC3
        '
        Me.TxtC3.BackColor = System.Drawing.Color.White
        Me.TxtC3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC3.Location = New System.Drawing.Point(404, 53)
        Me.TxtC3.Name = "TxtC3"
        Me.TxtC3.ReadOnly = True
        Me.TxtC3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtC3.Size = New System.Drawing.Size(207, 16)
        Me.TxtC3.TabIndex = 9
        Me.TxtC3.Text = "چغندر"
        Me.TxtC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC5
        '
        Me.TxtC5.BackColor = System.Drawing.Color.White
        Me.TxtC5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC5.Location = New System.Drawing.Point(371, 74)
        Me.TxtC5.Name = "TxtC5"
        Me.TxtC5.ReadOnly = True
        Me.TxtC5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtC5.Size = New System.Drawing.Size(212, 16)
        Me.TxtC5.TabIndex = 8
        Me.TxtC5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC6
        '
        Me.TxtC6.BackColor = System.Drawing.Color.White
        Me.TxtC6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC6.Location = New System.Drawing.Point(4, 74)
        Me.TxtC6.Name = "TxtC6"
        Me.TxtC6.ReadOnly = True
        Me.TxtC6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtC6.Size = New System.Drawing.Size(236, 16)
        Me.TxtC6.TabIndex = 7
        Me.TxtC6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC4
        '
        Me.TxtC4.BackColor = System.Drawing.Color.White
        Me.TxtC4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC4.Location = New System.Drawing.Point(6, 53)
        Me.TxtC4.Name = "TxtC4"
        Me.TxtC4.ReadOnly = True
        Me.TxtC4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtC4.Size = New System.Drawing.Size(218, 16)
        Me.TxtC4.TabIndex = 6
        Me.TxtC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC2
        '
        Me.TxtC2.BackColor = System.Drawing.Color.White
        Me.TxtC2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtC2.Location = New System.Drawing.Point(169, 32)
        Me.TxtC2.Name = "TxtC2"
        Me.TxtC2.ReadOnly = True
        Me.TxtC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtC2.Size = New System.Drawing.Size(139, 16)
        Me.TxtC2.TabIndex = 5
        Me.TxtC2.TabStop = False
        Me.TxtC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblC1
        '
        Me.LblC1.AutoSize = True
        Me.LblC1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblC1.Location = New System.Drawing.Point(618, 30)
        Me.LblC1.Name = "LblC1"
        Me.LblC1.Size = New System.Drawing.Size(102, 18)
        Me.LblC1.TabIndex = 4
        Me.LblC1.Text = "ظرفیت مطلوب:"
        '
        'LblC3
        '
        Me.LblC3.AutoSize = True
        Me.LblC3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblC3.Location = New System.Drawing.Point(643, 51)
        Me.LblC3.Name = "LblC3"
        Me.LblC3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblC3.Size = New System.Drawing.Size(76, 18)
        Me.LblC3.TabIndex = 3
        Me.LblC3.Text = "فاصله قین:"
        '
        'LblC5
        '
        Me.LblC5.AutoSize = True
        Me.LblC5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblC5.Location = New System.Drawing.Point(614, 72)
        Me.LblC5.Name = "LblC5"
        Me.LblC5.Size = New System.Drawing.Size(105, 18)
        Me.LblC5.TabIndex = 2
        Me.LblC5.Text = "دمای سردخانه:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label8.Location = New System.Drawing.Point(314, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 18)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "مبرد:"
        '
        'LblC4
        '
        Me.LblC4.AutoSize = True
        Me.LblC4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblC4.Location = New System.Drawing.Point(239, 51)
        Me.LblC4.Name = "LblC4"
        Me.LblC4.Size = New System.Drawing.Size(115, 18)
        Me.LblC4.TabIndex = 0
        Me.LblC4.Text = "کیفیت آب ورودی:"
        '
        'LblC6
        '
        Me.LblC6.AutoSize = True
        Me.LblC6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblC6.Location = New System.Drawing.Point(245, 72)
        Me.LblC6.Name = "LblC6"
        Me.LblC6.Size = New System.Drawing.Size(108, 18)
        Me.LblC6.TabIndex = 11
        Me.LblC6.Text = "دمای آب ورودی:"
        '
        'GrpD
        '
        Me.GrpD.Controls.Add(Me.TxtD1)
        Me.GrpD.Controls.Add(Me.LblD1)
        Me.GrpD.Controls.Add(Me.TxtD2)
        Me.GrpD.Controls.Add(Me.LblD2)
        Me.GrpD.Font = New System.Drawing.Font("B Koodak", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GrpD.Location = New System.Drawing.Point(11, 419)
        Me.GrpD.Name = "GrpD"
        Me.GrpD.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GrpD.Size = New System.Drawing.Size(360, 116)
        Me.GrpD.TabIndex = 0
        Me.GrpD.TabStop = False
        Me.GrpD.Text = "مشخصات دیفراست"
        '
        'TxtD1
        '
        Me.TxtD1.BackColor = System.Drawing.Color.White
        Me.TxtD1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtD1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtD1.Location = New System.Drawing.Point(58, 28)
        Me.TxtD1.Name = "TxtD1"
        Me.TxtD1.ReadOnly = True
        Me.TxtD1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtD1.Size = New System.Drawing.Size(190, 16)
        Me.TxtD1.TabIndex = 11
        Me.TxtD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblD1
        '
        Me.LblD1.AutoSize = True
        Me.LblD1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblD1.Location = New System.Drawing.Point(316, 26)
        Me.LblD1.Name = "LblD1"
        Me.LblD1.Size = New System.Drawing.Size(38, 18)
        Me.LblD1.TabIndex = 3
        Me.LblD1.Text = "توان:"
        '
        'TxtD2
        '
        Me.TxtD2.BackColor = System.Drawing.Color.White
        Me.TxtD2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtD2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtD2.Location = New System.Drawing.Point(54, 49)
        Me.TxtD2.Name = "TxtD2"
        Me.TxtD2.ReadOnly = True
        Me.TxtD2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtD2.Size = New System.Drawing.Size(185, 16)
        Me.TxtD2.TabIndex = 3
        Me.TxtD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblD2
        '
        Me.LblD2.AutoSize = True
        Me.LblD2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblD2.Location = New System.Drawing.Point(318, 47)
        Me.LblD2.Name = "LblD2"
        Me.LblD2.Size = New System.Drawing.Size(37, 18)
        Me.LblD2.TabIndex = 4
        Me.LblD2.Text = "ولتاژ:"
        '
        'TxtF3
        '
        Me.TxtF3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtF3.BackColor = System.Drawing.Color.White
        Me.TxtF3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtF3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtF3.Location = New System.Drawing.Point(442, 68)
        Me.TxtF3.Name = "TxtF3"
        Me.TxtF3.ReadOnly = True
        Me.TxtF3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtF3.Size = New System.Drawing.Size(182, 16)
        Me.TxtF3.TabIndex = 7
        Me.TxtF3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtF2
        '
        Me.TxtF2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtF2.BackColor = System.Drawing.Color.White
        Me.TxtF2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtF2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtF2.Location = New System.Drawing.Point(440, 49)
        Me.TxtF2.Name = "TxtF2"
        Me.TxtF2.ReadOnly = True
        Me.TxtF2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtF2.Size = New System.Drawing.Size(182, 16)
        Me.TxtF2.TabIndex = 6
        Me.TxtF2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtF1
        '
        Me.TxtF1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtF1.BackColor = System.Drawing.Color.White
        Me.TxtF1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtF1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtF1.Location = New System.Drawing.Point(430, 28)
        Me.TxtF1.Name = "TxtF1"
        Me.TxtF1.ReadOnly = True
        Me.TxtF1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtF1.Size = New System.Drawing.Size(170, 16)
        Me.TxtF1.TabIndex = 5
        Me.TxtF1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblF3
        '
        Me.LblF3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblF3.AutoSize = True
        Me.LblF3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblF3.Location = New System.Drawing.Point(671, 66)
        Me.LblF3.Name = "LblF3"
        Me.LblF3.Size = New System.Drawing.Size(47, 18)
        Me.LblF3.TabIndex = 2
        Me.LblF3.Text = "جریان:"
        Me.LblF3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblF2
        '
        Me.LblF2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblF2.AutoSize = True
        Me.LblF2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblF2.Location = New System.Drawing.Point(680, 47)
        Me.LblF2.Name = "LblF2"
        Me.LblF2.Size = New System.Drawing.Size(38, 18)
        Me.LblF2.TabIndex = 1
        Me.LblF2.Text = "توان:"
        '
        'LblF1
        '
        Me.LblF1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblF1.AutoSize = True
        Me.LblF1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblF1.Location = New System.Drawing.Point(614, 26)
        Me.LblF1.Name = "LblF1"
        Me.LblF1.Size = New System.Drawing.Size(104, 18)
        Me.LblF1.TabIndex = 0
        Me.LblF1.Text = "دبی جریان هوا:"
        '
        'GrpW
        '
        Me.GrpW.Controls.Add(Me.TxtW3)
        Me.GrpW.Controls.Add(Me.TxtW1)
        Me.GrpW.Controls.Add(Me.TxtW2)
        Me.GrpW.Controls.Add(Me.TxtW5)
        Me.GrpW.Controls.Add(Me.TxtW4)
        Me.GrpW.Controls.Add(Me.LblW1)
        Me.GrpW.Controls.Add(Me.LblW2)
        Me.GrpW.Controls.Add(Me.LblW3)
        Me.GrpW.Controls.Add(Me.LblW4)
        Me.GrpW.Controls.Add(Me.LblW5)
        Me.GrpW.Font = New System.Drawing.Font("B Koodak", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GrpW.Location = New System.Drawing.Point(11, 277)
        Me.GrpW.Name = "GrpW"
        Me.GrpW.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GrpW.Size = New System.Drawing.Size(360, 141)
        Me.GrpW.TabIndex = 0
        Me.GrpW.TabStop = False
        Me.GrpW.Text = "مشخصات کویل"
        '
        'TxtW3
        '
        Me.TxtW3.BackColor = System.Drawing.Color.White
        Me.TxtW3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtW3.Location = New System.Drawing.Point(58, 70)
        Me.TxtW3.Name = "TxtW3"
        Me.TxtW3.ReadOnly = True
        Me.TxtW3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtW3.Size = New System.Drawing.Size(192, 16)
        Me.TxtW3.TabIndex = 10
        Me.TxtW3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtW1
        '
        Me.TxtW1.BackColor = System.Drawing.Color.White
        Me.TxtW1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtW1.Location = New System.Drawing.Point(54, 28)
        Me.TxtW1.Name = "TxtW1"
        Me.TxtW1.ReadOnly = True
        Me.TxtW1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtW1.Size = New System.Drawing.Size(171, 16)
        Me.TxtW1.TabIndex = 9
        Me.TxtW1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtW2
        '
        Me.TxtW2.BackColor = System.Drawing.Color.White
        Me.TxtW2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtW2.Location = New System.Drawing.Point(49, 49)
        Me.TxtW2.Name = "TxtW2"
        Me.TxtW2.ReadOnly = True
        Me.TxtW2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtW2.Size = New System.Drawing.Size(187, 16)
        Me.TxtW2.TabIndex = 8
        Me.TxtW2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtW5
        '
        Me.TxtW5.BackColor = System.Drawing.Color.White
        Me.TxtW5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtW5.Location = New System.Drawing.Point(31, 112)
        Me.TxtW5.Name = "TxtW5"
        Me.TxtW5.ReadOnly = True
        Me.TxtW5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtW5.Size = New System.Drawing.Size(184, 16)
        Me.TxtW5.TabIndex = 6
        Me.TxtW5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtW4
        '
        Me.TxtW4.BackColor = System.Drawing.Color.White
        Me.TxtW4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtW4.Location = New System.Drawing.Point(42, 91)
        Me.TxtW4.Name = "TxtW4"
        Me.TxtW4.ReadOnly = True
        Me.TxtW4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtW4.Size = New System.Drawing.Size(175, 16)
        Me.TxtW4.TabIndex = 5
        Me.TxtW4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblW1
        '
        Me.LblW1.AutoSize = True
        Me.LblW1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblW1.Location = New System.Drawing.Point(258, 26)
        Me.LblW1.Name = "LblW1"
        Me.LblW1.Size = New System.Drawing.Size(96, 18)
        Me.LblW1.TabIndex = 4
        Me.LblW1.Text = "دبی نامی آب:"
        '
        'LblW2
        '
        Me.LblW2.AutoSize = True
        Me.LblW2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblW2.Location = New System.Drawing.Point(245, 47)
        Me.LblW2.Name = "LblW2"
        Me.LblW2.Size = New System.Drawing.Size(109, 18)
        Me.LblW2.TabIndex = 3
        Me.LblW2.Text = "افت فشار نامی:"
        '
        'LblW3
        '
        Me.LblW3.AutoSize = True
        Me.LblW3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblW3.Location = New System.Drawing.Point(250, 68)
        Me.LblW3.Name = "LblW3"
        Me.LblW3.Size = New System.Drawing.Size(105, 18)
        Me.LblW3.TabIndex = 2
        Me.LblW3.Text = "حداکثر دبی آب:"
        '
        'LblW4
        '
        Me.LblW4.AutoSize = True
        Me.LblW4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblW4.Location = New System.Drawing.Point(254, 89)
        Me.LblW4.Name = "LblW4"
        Me.LblW4.Size = New System.Drawing.Size(100, 18)
        Me.LblW4.TabIndex = 1
        Me.LblW4.Text = "حجم آب گیری:"
        '
        'LblW5
        '
        Me.LblW5.AutoSize = True
        Me.LblW5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblW5.Location = New System.Drawing.Point(241, 110)
        Me.LblW5.Name = "LblW5"
        Me.LblW5.Size = New System.Drawing.Size(113, 18)
        Me.LblW5.TabIndex = 0
        Me.LblW5.Text = "سایز لوله ورودی:"
        '
        'TxtF4
        '
        Me.TxtF4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtF4.BackColor = System.Drawing.Color.White
        Me.TxtF4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtF4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtF4.Location = New System.Drawing.Point(439, 91)
        Me.TxtF4.Name = "TxtF4"
        Me.TxtF4.ReadOnly = True
        Me.TxtF4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtF4.Size = New System.Drawing.Size(185, 16)
        Me.TxtF4.TabIndex = 7
        Me.TxtF4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GrpF
        '
        Me.GrpF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrpF.Controls.Add(Me.LblF4)
        Me.GrpF.Controls.Add(Me.LblF1)
        Me.GrpF.Controls.Add(Me.LblF2)
        Me.GrpF.Controls.Add(Me.LblF3)
        Me.GrpF.Controls.Add(Me.TxtF1)
        Me.GrpF.Controls.Add(Me.TxtF2)
        Me.GrpF.Controls.Add(Me.TxtF3)
        Me.GrpF.Controls.Add(Me.TxtF4)
        Me.GrpF.Font = New System.Drawing.Font("B Koodak", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GrpF.Location = New System.Drawing.Point(11, 419)
        Me.GrpF.Name = "GrpF"
        Me.GrpF.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GrpF.Size = New System.Drawing.Size(728, 116)
        Me.GrpF.TabIndex = 0
        Me.GrpF.TabStop = False
        Me.GrpF.Text = "مشخصات فن"
        '
        'LblF4
        '
        Me.LblF4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LblF4.AutoSize = True
        Me.LblF4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblF4.Location = New System.Drawing.Point(661, 87)
        Me.LblF4.Name = "LblF4"
        Me.LblF4.Size = New System.Drawing.Size(57, 18)
        Me.LblF4.TabIndex = 8
        Me.LblF4.Text = "سرعت:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Controls.Add(Me.PictureBox1)
        Me.GroupBox5.Font = New System.Drawing.Font("B Koodak", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(9, 537)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox5.Size = New System.Drawing.Size(730, 232)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "ابعاد دستگاه"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TxtU1)
        Me.GroupBox6.Controls.Add(Me.TxtU2)
        Me.GroupBox6.Controls.Add(Me.TxtU3)
        Me.GroupBox6.Controls.Add(Me.TxtU4)
        Me.GroupBox6.Controls.Add(Me.TxtU5)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.LblU2)
        Me.GroupBox6.Controls.Add(Me.LblU3)
        Me.GroupBox6.Controls.Add(Me.LblU4)
        Me.GroupBox6.Controls.Add(Me.LblU5)
        Me.GroupBox6.Font = New System.Drawing.Font("B Koodak", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(377, 277)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox6.Size = New System.Drawing.Size(362, 141)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "مشخصات دستگاه انتخابی"
        '
        'TxtU1
        '
        Me.TxtU1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtU1.BackColor = System.Drawing.Color.White
        Me.TxtU1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtU1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtU1.Location = New System.Drawing.Point(145, 28)
        Me.TxtU1.Name = "TxtU1"
        Me.TxtU1.ReadOnly = True
        Me.TxtU1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtU1.Size = New System.Drawing.Size(120, 16)
        Me.TxtU1.TabIndex = 19
        Me.TxtU1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtU2
        '
        Me.TxtU2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtU2.BackColor = System.Drawing.Color.White
        Me.TxtU2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtU2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtU2.Location = New System.Drawing.Point(126, 49)
        Me.TxtU2.Name = "TxtU2"
        Me.TxtU2.ReadOnly = True
        Me.TxtU2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtU2.Size = New System.Drawing.Size(111, 16)
        Me.TxtU2.TabIndex = 18
        Me.TxtU2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtU3
        '
        Me.TxtU3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtU3.BackColor = System.Drawing.Color.White
        Me.TxtU3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtU3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtU3.Location = New System.Drawing.Point(154, 70)
        Me.TxtU3.Name = "TxtU3"
        Me.TxtU3.ReadOnly = True
        Me.TxtU3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtU3.Size = New System.Drawing.Size(113, 16)
        Me.TxtU3.TabIndex = 17
        Me.TxtU3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtU4
        '
        Me.TxtU4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtU4.BackColor = System.Drawing.Color.White
        Me.TxtU4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtU4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtU4.Location = New System.Drawing.Point(20, 91)
        Me.TxtU4.Name = "TxtU4"
        Me.TxtU4.ReadOnly = True
        Me.TxtU4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtU4.Size = New System.Drawing.Size(242, 16)
        Me.TxtU4.TabIndex = 16
        Me.TxtU4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtU5
        '
        Me.TxtU5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtU5.BackColor = System.Drawing.Color.White
        Me.TxtU5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtU5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtU5.Location = New System.Drawing.Point(240, 112)
        Me.TxtU5.Name = "TxtU5"
        Me.TxtU5.ReadOnly = True
        Me.TxtU5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtU5.Size = New System.Drawing.Size(59, 16)
        Me.TxtU5.TabIndex = 15
        Me.TxtU5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label16.Location = New System.Drawing.Point(264, 26)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(90, 18)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "ظرفیت نامی:"
        '
        'LblU2
        '
        Me.LblU2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblU2.AutoSize = True
        Me.LblU2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblU2.Location = New System.Drawing.Point(276, 47)
        Me.LblU2.Name = "LblU2"
        Me.LblU2.Size = New System.Drawing.Size(78, 18)
        Me.LblU2.TabIndex = 13
        Me.LblU2.Text = "فلصله فین:"
        '
        'LblU3
        '
        Me.LblU3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblU3.AutoSize = True
        Me.LblU3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblU3.Location = New System.Drawing.Point(296, 68)
        Me.LblU3.Name = "LblU3"
        Me.LblU3.Size = New System.Drawing.Size(58, 18)
        Me.LblU3.TabIndex = 12
        Me.LblU3.Text = "قطر فن:"
        '
        'LblU4
        '
        Me.LblU4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblU4.AutoSize = True
        Me.LblU4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblU4.Location = New System.Drawing.Point(289, 89)
        Me.LblU4.Name = "LblU4"
        Me.LblU4.Size = New System.Drawing.Size(65, 18)
        Me.LblU4.TabIndex = 11
        Me.LblU4.Text = "تعداد فن:"
        '
        'LblU5
        '
        Me.LblU5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblU5.AutoSize = True
        Me.LblU5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblU5.Location = New System.Drawing.Point(320, 110)
        Me.LblU5.Name = "LblU5"
        Me.LblU5.Size = New System.Drawing.Size(34, 18)
        Me.LblU5.TabIndex = 10
        Me.LblU5.Text = "وزن:"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.TxtP1)
        Me.GroupBox7.Controls.Add(Me.TxtP3)
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Controls.Add(Me.TxtP4)
        Me.GroupBox7.Controls.Add(Me.TxtP2)
        Me.GroupBox7.Controls.Add(Me.Label5)
        Me.GroupBox7.Controls.Add(Me.Label4)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Controls.Add(Me.TxtP5)
        Me.GroupBox7.Font = New System.Drawing.Font("B Koodak", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(12, 58)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox7.Size = New System.Drawing.Size(727, 111)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "مشخصات پروژه"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(672, 72)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(47, 18)
        Me.Label32.TabIndex = 10
        Me.Label32.Text = "آدرس:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtP1
        '
        Me.TxtP1.BackColor = System.Drawing.Color.White
        Me.TxtP1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtP1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtP1.Location = New System.Drawing.Point(365, 32)
        Me.TxtP1.Name = "TxtP1"
        Me.TxtP1.ReadOnly = True
        Me.TxtP1.Size = New System.Drawing.Size(301, 16)
        Me.TxtP1.TabIndex = 9
        '
        'TxtP3
        '
        Me.TxtP3.BackColor = System.Drawing.Color.White
        Me.TxtP3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtP3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtP3.Location = New System.Drawing.Point(365, 53)
        Me.TxtP3.Name = "TxtP3"
        Me.TxtP3.ReadOnly = True
        Me.TxtP3.Size = New System.Drawing.Size(256, 16)
        Me.TxtP3.TabIndex = 8
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(296, -3)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(133, 16)
        Me.Label31.TabIndex = 5
        Me.Label31.Text = "WWW.sample-cooling.example"
        '
        'TxtP4
        '
        Me.TxtP4.BackColor = System.Drawing.Color.White
        Me.TxtP4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtP4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtP4.Location = New System.Drawing.Point(110, 53)
        Me.TxtP4.Name = "TxtP4"
        Me.TxtP4.ReadOnly = True
        Me.TxtP4.Size = New System.Drawing.Size(198, 16)
        Me.TxtP4.TabIndex = 6
        '
        'TxtP2
        '
        Me.TxtP2.BackColor = System.Drawing.Color.White
        Me.TxtP2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtP2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtP2.Location = New System.Drawing.Point(110, 32)
        Me.TxtP2.Name = "TxtP2"
        Me.TxtP2.ReadOnly = True
        Me.TxtP2.Size = New System.Drawing.Size(198, 16)
        Me.TxtP2.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(312, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 18)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "شهر:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(627, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 18)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "شماره تماس:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(313, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "نمابر:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(664, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "کارفرما:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtP5
        '
        Me.TxtP5.BackColor = System.Drawing.Color.White
        Me.TxtP5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtP5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtP5.Location = New System.Drawing.Point(6, 74)
        Me.TxtP5.Multiline = True
        Me.TxtP5.Name = "TxtP5"
        Me.TxtP5.ReadOnly = True
        Me.TxtP5.Size = New System.Drawing.Size(663, 36)
        Me.TxtP5.TabIndex = 7
        Me.TxtP5.Text = "آدرس"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(31, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "تلفن: 1-00000000   فاکس: 00000002"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(208, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(39, 16)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "تاریخ:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("B Koodak", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label29.Location = New System.Drawing.Point(580, -4)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(121, 33)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "شرکت نمونه"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(530, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label30.Size = New System.Drawing.Size(203, 43)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "شهر نمونه - خیابان نمونه - شماره 1"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtDate
        '
        Me.TxtDate.BackColor = System.Drawing.Color.White
        Me.TxtDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDate.Location = New System.Drawing.Point(102, 5)
        Me.TxtDate.Name = "TxtDate"
        Me.TxtDate.ReadOnly = True
        Me.TxtDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TxtDate.Size = New System.Drawing.Size(100, 16)
        Me.TxtDate.TabIndex = 6
        Me.TxtDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pif
        '
        Me.Pif.DocumentName = "document"
        Me.Pif.Form = Me
        Me.Pif.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.Pif.PrinterSettings = CType(resources.GetObject("Pif.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.Pif.PrintFileName = Nothing
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.logo2
        Me.PictureBox2.Location = New System.Drawing.Point(291, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(168, 50)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = My.Resources.Resources._029_printer
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(3, 194)
        Me.Button1.Name = "Button1"
        Me.Button1.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.Button1.Size = New System.Drawing.Size(96, 35)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Print"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(9, 26)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(718, 200)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'FrmPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(751, 772)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TxtDate)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GrpW)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GrpF)
        Me.Controls.Add(Me.GrpD)
        Me.Controls.Add(Me.GroupBox5)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPrint"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GrpD.ResumeLayout(False)
        Me.GrpD.PerformLayout()
        Me.GrpW.ResumeLayout(False)
        Me.GrpW.PerformLayout()
        Me.GrpF.ResumeLayout(False)
        Me.GrpF.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GrpD As System.Windows.Forms.GroupBox
    Friend WithEvents GrpW As System.Windows.Forms.GroupBox
    Friend WithEvents GrpF As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC1 As System.Windows.Forms.Label
    Friend WithEvents LblC3 As System.Windows.Forms.Label
    Friend WithEvents LblC5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LblC4 As System.Windows.Forms.Label
    Friend WithEvents LblF3 As System.Windows.Forms.Label
    Friend WithEvents LblF2 As System.Windows.Forms.Label
    Friend WithEvents LblF1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblW1 As System.Windows.Forms.Label
    Friend WithEvents LblW2 As System.Windows.Forms.Label
    Friend WithEvents LblW3 As System.Windows.Forms.Label
    Friend WithEvents LblW4 As System.Windows.Forms.Label
    Friend WithEvents LblW5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtC1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC5 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC6 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtF3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtF2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtF1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtD1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtW3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtW1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtW2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtF4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtW5 As System.Windows.Forms.TextBox
    Friend WithEvents TxtW4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtD2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtP1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtP3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtP5 As System.Windows.Forms.TextBox
    Friend WithEvents TxtP4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtP2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDate As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents LblMdl As System.Windows.Forms.Label
    Friend WithEvents LblC6 As System.Windows.Forms.Label
    Friend WithEvents TxtU1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtU2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtU3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtU4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtU5 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LblU2 As System.Windows.Forms.Label
    Friend WithEvents LblU3 As System.Windows.Forms.Label
    Friend WithEvents LblU4 As System.Windows.Forms.Label
    Friend WithEvents LblU5 As System.Windows.Forms.Label
    Friend WithEvents LblF4 As System.Windows.Forms.Label
    Friend WithEvents LblD1 As System.Windows.Forms.Label
    Friend WithEvents LblD2 As System.Windows.Forms.Label
    Friend WithEvents Pif As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
