<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrintEN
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPrintEN))
        Me.TxtW3 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxtC6 = New System.Windows.Forms.TextBox()
        Me.TxtC4 = New System.Windows.Forms.TextBox()
        Me.TxtC2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LblC4 = New System.Windows.Forms.Label()
        Me.LblC6 = New System.Windows.Forms.Label()
        Me.LblMdl = New System.Windows.Forms.Label()
        Me.TxtC1 = New System.Windows.Forms.TextBox()
        Me.TxtC3 = New System.Windows.Forms.TextBox()
        Me.TxtC5 = New System.Windows.Forms.TextBox()
        Me.LblC1 = New System.Windows.Forms.Label()
        Me.LblC3 = New System.Windows.Forms.Label()
        Me.LblC5 = New System.Windows.Forms.Label()
        Me.TxtW1 = New System.Windows.Forms.TextBox()
        Me.TxtU4 = New System.Windows.Forms.TextBox()
        Me.TxtW2 = New System.Windows.Forms.TextBox()
        Me.TxtU5 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LblU3 = New System.Windows.Forms.Label()
        Me.LblU2 = New System.Windows.Forms.Label()
        Me.TxtW5 = New System.Windows.Forms.TextBox()
        Me.TxtU1 = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TxtU2 = New System.Windows.Forms.TextBox()
        Me.TxtU3 = New System.Windows.Forms.TextBox()
        Me.LblU4 = New System.Windows.Forms.Label()
        Me.LblU5 = New System.Windows.Forms.Label()
        Me.TxtW4 = New System.Windows.Forms.TextBox()
        Me.LblW1 = New System.Windows.Forms.Label()
        Me.LblW2 = New System.Windows.Forms.Label()
        Me.LblW3 = New System.Windows.Forms.Label()
        Me.LblW4 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TxtP1 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TxtP3 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TxtDate = New System.Windows.Forms.TextBox()
        Me.TxtP4 = New System.Windows.Forms.TextBox()
        Me.Pif = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.TxtP2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtP5 = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GrpD = New System.Windows.Forms.GroupBox()
        Me.TxtD1 = New System.Windows.Forms.TextBox()
        Me.LblD1 = New System.Windows.Forms.Label()
        Me.TxtD2 = New System.Windows.Forms.TextBox()
        Me.LblD2 = New System.Windows.Forms.Label()
        Me.LblF1 = New System.Windows.Forms.Label()
        Me.GrpW = New System.Windows.Forms.GroupBox()
        Me.LblW5 = New System.Windows.Forms.Label()
        Me.GrpF = New System.Windows.Forms.GroupBox()
        Me.LblF4 = New System.Windows.Forms.Label()
        Me.LblF2 = New System.Windows.Forms.Label()
        Me.LblF3 = New System.Windows.Forms.Label()
        Me.TxtF1 = New System.Windows.Forms.TextBox()
        Me.TxtF2 = New System.Windows.Forms.TextBox()
        Me.TxtF3 = New System.Windows.Forms.TextBox()
        Me.TxtF4 = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpD.SuspendLayout()
        Me.GrpW.SuspendLayout()
        Me.GrpF.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtW3
        '
        Me.TxtW3.BackColor = System.Drawing.Color.White
        Me.TxtW3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtW3.Location = New System.Drawing.Point(146, 70)
        Me.TxtW3.Name = "TxtW3"
        Me.TxtW3.ReadOnly = True
        Me.TxtW3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtW3.Size = New System.Drawing.Size(192, 20)
        Me.TxtW3.TabIndex = 10
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TxtC6)
        Me.GroupBox1.Controls.Add(Me.TxtC4)
        Me.GroupBox1.Controls.Add(Me.TxtC2)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.LblC4)
        Me.GroupBox1.Controls.Add(Me.LblC6)
        Me.GroupBox1.Controls.Add(Me.LblMdl)
        Me.GroupBox1.Controls.Add(Me.TxtC1)
        Me.GroupBox1.Controls.Add(Me.TxtC3)
        Me.GroupBox1.Controls.Add(Me.TxtC5)
        Me.GroupBox1.Controls.Add(Me.LblC1)
        Me.GroupBox1.Controls.Add(Me.LblC3)
        Me.GroupBox1.Controls.Add(Me.LblC5)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 181)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(727, 86)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Unit Selection Condition"
        '
        'TxtC6
        '
        Me.TxtC6.BackColor = System.Drawing.Color.White
        Me.TxtC6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC6.Location = New System.Drawing.Point(541, 62)
        Me.TxtC6.Name = "TxtC6"
        Me.TxtC6.ReadOnly = True
        Me.TxtC6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtC6.Size = New System.Drawing.Size(182, 20)
        Me.TxtC6.TabIndex = 16
        Me.TxtC6.Text = "more "
        '
        'TxtC4
        '
        Me.TxtC4.BackColor = System.Drawing.Color.White
        Me.TxtC4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC4.Location = New System.Drawing.Point(506, 41)
        Me.TxtC4.Name = "TxtC4"
        Me.TxtC4.ReadOnly = True
        Me.TxtC4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtC4.Size = New System.Drawing.Size(218, 20)
        Me.TxtC4.TabIndex = 15
        '
        'TxtC2
        '
        Me.TxtC2.BackColor = System.Drawing.Color.White
        Me.TxtC2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC2.Location = New System.Drawing.Point(470, 20)
        Me.TxtC2.Name = "TxtC2"
        Me.TxtC2.ReadOnly = True
        Me.TxtC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtC2.Size = New System.Drawing.Size(139, 20)
        Me.TxtC2.TabIndex = 14
        Me.TxtC2.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(364, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(90, 19)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Refrigerant:"
        '
        'LblC4
        '
        Me.LblC4.AutoSize = True
        Me.LblC4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC4.Location = New System.Drawing.Point(364, 39)
        Me.LblC4.Name = "LblC4"
        Me.LblC4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC4.Size = New System.Drawing.Size(144, 19)
        Me.LblC4.TabIndex = 12
        Me.LblC4.Text = "Inlet Water Quality:"
        '
        'LblC6
        '
        Me.LblC6.AutoSize = True
        Me.LblC6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC6.Location = New System.Drawing.Point(364, 62)
        Me.LblC6.Name = "LblC6"
        Me.LblC6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC6.Size = New System.Drawing.Size(182, 19)
        Me.LblC6.TabIndex = 17
        Me.LblC6.Text = "Inlet Water Temperature:"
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
        Me.TxtC1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC1.Location = New System.Drawing.Point(141, 20)
        Me.TxtC1.Name = "TxtC1"
        Me.TxtC1.ReadOnly = True
        Me.TxtC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtC1.Size = New System.Drawing.Size(199, 20)
        Me.TxtC1.TabIndex = 10
        Me.TxtC1.Text = "12 cm"
        '
        'TxtC3
        '
        Me.TxtC3.BackColor = System.Drawing.Color.White
        Me.TxtC3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC3.Location = New System.Drawing.Point(194, 41)
        Me.TxtC3.Name = "TxtC3"
        Me.TxtC3.ReadOnly = True
        Me.TxtC3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtC3.Size = New System.Drawing.Size(164, 20)
        Me.TxtC3.TabIndex = 9
        Me.TxtC3.Text = "چغندر"
        '
        'TxtC5
        '
        Me.TxtC5.BackColor = System.Drawing.Color.White
        Me.TxtC5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC5.Location = New System.Drawing.Point(137, 62)
        Me.TxtC5.Name = "TxtC5"
        Me.TxtC5.ReadOnly = True
        Me.TxtC5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtC5.Size = New System.Drawing.Size(212, 20)
        Me.TxtC5.TabIndex = 8
        '
        'LblC1
        '
        Me.LblC1.AutoSize = True
        Me.LblC1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC1.Location = New System.Drawing.Point(9, 20)
        Me.LblC1.Name = "LblC1"
        Me.LblC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC1.Size = New System.Drawing.Size(126, 19)
        Me.LblC1.TabIndex = 4
        Me.LblC1.Text = "Desired Capacity:"
        '
        'LblC3
        '
        Me.LblC3.AutoSize = True
        Me.LblC3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC3.Location = New System.Drawing.Point(9, 41)
        Me.LblC3.Name = "LblC3"
        Me.LblC3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC3.Size = New System.Drawing.Size(179, 19)
        Me.LblC3.TabIndex = 3
        Me.LblC3.Text = "Inlet water temperature:"
        '
        'LblC5
        '
        Me.LblC5.AutoSize = True
        Me.LblC5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC5.Location = New System.Drawing.Point(9, 62)
        Me.LblC5.Name = "LblC5"
        Me.LblC5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC5.Size = New System.Drawing.Size(130, 19)
        Me.LblC5.TabIndex = 2
        Me.LblC5.Text = "Box Temperature:"
        '
        'TxtW1
        '
        Me.TxtW1.BackColor = System.Drawing.Color.White
        Me.TxtW1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtW1.Location = New System.Drawing.Point(158, 28)
        Me.TxtW1.Name = "TxtW1"
        Me.TxtW1.ReadOnly = True
        Me.TxtW1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtW1.Size = New System.Drawing.Size(171, 20)
        Me.TxtW1.TabIndex = 9
        Me.TxtW1.Text = "jfsj"
        '
        'TxtU4
        '
        Me.TxtU4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtU4.BackColor = System.Drawing.Color.White
        Me.TxtU4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtU4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtU4.Location = New System.Drawing.Point(106, 91)
        Me.TxtU4.Name = "TxtU4"
        Me.TxtU4.ReadOnly = True
        Me.TxtU4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtU4.Size = New System.Drawing.Size(250, 20)
        Me.TxtU4.TabIndex = 16
        '
        'TxtW2
        '
        Me.TxtW2.BackColor = System.Drawing.Color.White
        Me.TxtW2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtW2.Location = New System.Drawing.Point(171, 49)
        Me.TxtW2.Name = "TxtW2"
        Me.TxtW2.ReadOnly = True
        Me.TxtW2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtW2.Size = New System.Drawing.Size(185, 20)
        Me.TxtW2.TabIndex = 8
        '
        'TxtU5
        '
        Me.TxtU5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtU5.BackColor = System.Drawing.Color.White
        Me.TxtU5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtU5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtU5.Location = New System.Drawing.Point(96, 112)
        Me.TxtU5.Name = "TxtU5"
        Me.TxtU5.ReadOnly = True
        Me.TxtU5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtU5.Size = New System.Drawing.Size(84, 20)
        Me.TxtU5.TabIndex = 15
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(2, 29)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(146, 19)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Compressoe  model:"
        '
        'LblU3
        '
        Me.LblU3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblU3.AutoSize = True
        Me.LblU3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblU3.Location = New System.Drawing.Point(2, 71)
        Me.LblU3.Name = "LblU3"
        Me.LblU3.Size = New System.Drawing.Size(104, 19)
        Me.LblU3.TabIndex = 12
        Me.LblU3.Text = "Fan Diameter:"
        '
        'LblU2
        '
        Me.LblU2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblU2.AutoSize = True
        Me.LblU2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblU2.Location = New System.Drawing.Point(2, 50)
        Me.LblU2.Name = "LblU2"
        Me.LblU2.Size = New System.Drawing.Size(160, 19)
        Me.LblU2.TabIndex = 13
        Me.LblU2.Text = "Performing Condition:"
        '
        'TxtW5
        '
        Me.TxtW5.BackColor = System.Drawing.Color.White
        Me.TxtW5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtW5.Location = New System.Drawing.Point(119, 112)
        Me.TxtW5.Name = "TxtW5"
        Me.TxtW5.ReadOnly = True
        Me.TxtW5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtW5.Size = New System.Drawing.Size(184, 20)
        Me.TxtW5.TabIndex = 6
        '
        'TxtU1
        '
        Me.TxtU1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtU1.BackColor = System.Drawing.Color.White
        Me.TxtU1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtU1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtU1.Location = New System.Drawing.Point(149, 28)
        Me.TxtU1.Name = "TxtU1"
        Me.TxtU1.ReadOnly = True
        Me.TxtU1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtU1.Size = New System.Drawing.Size(178, 20)
        Me.TxtU1.TabIndex = 19
        Me.TxtU1.Text = "jhgfjs"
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
        Me.GroupBox6.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(13, 271)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox6.Size = New System.Drawing.Size(362, 141)
        Me.GroupBox6.TabIndex = 12
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Selected Unit Spec."
        '
        'TxtU2
        '
        Me.TxtU2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtU2.BackColor = System.Drawing.Color.White
        Me.TxtU2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtU2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtU2.Location = New System.Drawing.Point(158, 49)
        Me.TxtU2.Name = "TxtU2"
        Me.TxtU2.ReadOnly = True
        Me.TxtU2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtU2.Size = New System.Drawing.Size(200, 20)
        Me.TxtU2.TabIndex = 18
        '
        'TxtU3
        '
        Me.TxtU3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtU3.BackColor = System.Drawing.Color.White
        Me.TxtU3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtU3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtU3.Location = New System.Drawing.Point(149, 70)
        Me.TxtU3.Name = "TxtU3"
        Me.TxtU3.ReadOnly = True
        Me.TxtU3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtU3.Size = New System.Drawing.Size(191, 20)
        Me.TxtU3.TabIndex = 17
        '
        'LblU4
        '
        Me.LblU4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblU4.AutoSize = True
        Me.LblU4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblU4.Location = New System.Drawing.Point(2, 92)
        Me.LblU4.Name = "LblU4"
        Me.LblU4.Size = New System.Drawing.Size(108, 19)
        Me.LblU4.TabIndex = 11
        Me.LblU4.Text = "Shell Material:"
        '
        'LblU5
        '
        Me.LblU5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblU5.AutoSize = True
        Me.LblU5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblU5.Location = New System.Drawing.Point(2, 113)
        Me.LblU5.Name = "LblU5"
        Me.LblU5.Size = New System.Drawing.Size(62, 19)
        Me.LblU5.TabIndex = 10
        Me.LblU5.Text = "Weight:"
        '
        'TxtW4
        '
        Me.TxtW4.BackColor = System.Drawing.Color.White
        Me.TxtW4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtW4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtW4.Location = New System.Drawing.Point(130, 91)
        Me.TxtW4.Name = "TxtW4"
        Me.TxtW4.ReadOnly = True
        Me.TxtW4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtW4.Size = New System.Drawing.Size(175, 20)
        Me.TxtW4.TabIndex = 5
        '
        'LblW1
        '
        Me.LblW1.AutoSize = True
        Me.LblW1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblW1.Location = New System.Drawing.Point(3, 29)
        Me.LblW1.Name = "LblW1"
        Me.LblW1.Size = New System.Drawing.Size(145, 19)
        Me.LblW1.TabIndex = 4
        Me.LblW1.Text = "Nominal Watr Flow:"
        '
        'LblW2
        '
        Me.LblW2.AutoSize = True
        Me.LblW2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblW2.Location = New System.Drawing.Point(3, 50)
        Me.LblW2.Name = "LblW2"
        Me.LblW2.Size = New System.Drawing.Size(171, 19)
        Me.LblW2.TabIndex = 3
        Me.LblW2.Text = "Nominal Pressure Drop:"
        '
        'LblW3
        '
        Me.LblW3.AutoSize = True
        Me.LblW3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblW3.Location = New System.Drawing.Point(3, 71)
        Me.LblW3.Name = "LblW3"
        Me.LblW3.Size = New System.Drawing.Size(120, 19)
        Me.LblW3.TabIndex = 2
        Me.LblW3.Text = "Max. Watr Flow:"
        '
        'LblW4
        '
        Me.LblW4.AutoSize = True
        Me.LblW4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblW4.Location = New System.Drawing.Point(3, 92)
        Me.LblW4.Name = "LblW4"
        Me.LblW4.Size = New System.Drawing.Size(110, 19)
        Me.LblW4.TabIndex = 1
        Me.LblW4.Text = "Water Volume:"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(21, 36)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(268, 35)
        Me.Label30.TabIndex = 16
        Me.Label30.Text = "No. 1 - Sample St. - Sample Square " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Main Ave. - Sample City - Sample Country" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(6, 68)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(67, 19)
        Me.Label32.TabIndex = 10
        Me.Label32.Text = "Address:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtP1
        '
        Me.TxtP1.BackColor = System.Drawing.Color.White
        Me.TxtP1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtP1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtP1.Location = New System.Drawing.Point(128, 29)
        Me.TxtP1.Name = "TxtP1"
        Me.TxtP1.ReadOnly = True
        Me.TxtP1.Size = New System.Drawing.Size(231, 16)
        Me.TxtP1.TabIndex = 9
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(85, 2)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(148, 26)
        Me.Label29.TabIndex = 15
        Me.Label29.Text = "CYRERIO kar Co."
        '
        'TxtP3
        '
        Me.TxtP3.BackColor = System.Drawing.Color.White
        Me.TxtP3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtP3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtP3.Location = New System.Drawing.Point(96, 49)
        Me.TxtP3.Name = "TxtP3"
        Me.TxtP3.ReadOnly = True
        Me.TxtP3.Size = New System.Drawing.Size(264, 16)
        Me.TxtP3.TabIndex = 8
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(296, -2)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(133, 16)
        Me.Label31.TabIndex = 5
        Me.Label31.Text = "WWW.arshehkar.example"
        '
        'TxtDate
        '
        Me.TxtDate.BackColor = System.Drawing.Color.White
        Me.TxtDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtDate.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDate.Location = New System.Drawing.Point(554, 12)
        Me.TxtDate.Name = "TxtDate"
        Me.TxtDate.ReadOnly = True
        Me.TxtDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TxtDate.Size = New System.Drawing.Size(100, 16)
        Me.TxtDate.TabIndex = 19
        Me.TxtDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtP4
        '
        Me.TxtP4.BackColor = System.Drawing.Color.White
        Me.TxtP4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtP4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtP4.Location = New System.Drawing.Point(401, 49)
        Me.TxtP4.Name = "TxtP4"
        Me.TxtP4.ReadOnly = True
        Me.TxtP4.Size = New System.Drawing.Size(291, 16)
        Me.TxtP4.TabIndex = 6
        '
        'Pif
        '
        Me.Pif.DocumentName = "document"
        Me.Pif.Form = Me
        Me.Pif.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.Pif.PrinterSettings = CType(resources.GetObject("Pif.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.Pif.PrintFileName = Nothing
        '
        'TxtP2
        '
        Me.TxtP2.BackColor = System.Drawing.Color.White
        Me.TxtP2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtP2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TxtP2.Location = New System.Drawing.Point(404, 29)
        Me.TxtP2.Name = "TxtP2"
        Me.TxtP2.ReadOnly = True
        Me.TxtP2.Size = New System.Drawing.Size(260, 16)
        Me.TxtP2.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(483, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(45, 19)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Date:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(362, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 19)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "City:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(507, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(223, 19)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Tel: 55501000 - 1  Fax: 55501002"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 19)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Telephone:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.GroupBox7.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(13, 65)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox7.Size = New System.Drawing.Size(727, 111)
        Me.GroupBox7.TabIndex = 8
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "General Info"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(362, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Fax:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Costumer Name:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtP5
        '
        Me.TxtP5.BackColor = System.Drawing.Color.White
        Me.TxtP5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtP5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP5.Location = New System.Drawing.Point(77, 68)
        Me.TxtP5.Multiline = True
        Me.TxtP5.Name = "TxtP5"
        Me.TxtP5.ReadOnly = True
        Me.TxtP5.Size = New System.Drawing.Size(644, 39)
        Me.TxtP5.TabIndex = 7
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Controls.Add(Me.PictureBox1)
        Me.GroupBox5.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(10, 531)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox5.Size = New System.Drawing.Size(730, 237)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Dimensions"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = Global.Cyrerio.My.Resources.Resources._029_printer
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(630, 158)
        Me.Button1.Name = "Button1"
        Me.Button1.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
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
        Me.PictureBox1.Size = New System.Drawing.Size(718, 205)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'GrpD
        '
        Me.GrpD.Controls.Add(Me.TxtD1)
        Me.GrpD.Controls.Add(Me.LblD1)
        Me.GrpD.Controls.Add(Me.TxtD2)
        Me.GrpD.Controls.Add(Me.LblD2)
        Me.GrpD.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpD.Location = New System.Drawing.Point(381, 413)
        Me.GrpD.Name = "GrpD"
        Me.GrpD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GrpD.Size = New System.Drawing.Size(360, 116)
        Me.GrpD.TabIndex = 9
        Me.GrpD.TabStop = False
        Me.GrpD.Text = "Defrost Spec."
        '
        'TxtD1
        '
        Me.TxtD1.BackColor = System.Drawing.Color.White
        Me.TxtD1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtD1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtD1.Location = New System.Drawing.Point(113, 26)
        Me.TxtD1.Name = "TxtD1"
        Me.TxtD1.ReadOnly = True
        Me.TxtD1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtD1.Size = New System.Drawing.Size(190, 20)
        Me.TxtD1.TabIndex = 11
        '
        'LblD1
        '
        Me.LblD1.AutoSize = True
        Me.LblD1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblD1.Location = New System.Drawing.Point(5, 27)
        Me.LblD1.Name = "LblD1"
        Me.LblD1.Size = New System.Drawing.Size(107, 19)
        Me.LblD1.TabIndex = 3
        Me.LblD1.Text = "Water in/ out:"
        '
        'TxtD2
        '
        Me.TxtD2.BackColor = System.Drawing.Color.White
        Me.TxtD2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtD2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtD2.Location = New System.Drawing.Point(102, 49)
        Me.TxtD2.Name = "TxtD2"
        Me.TxtD2.ReadOnly = True
        Me.TxtD2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtD2.Size = New System.Drawing.Size(185, 20)
        Me.TxtD2.TabIndex = 3
        '
        'LblD2
        '
        Me.LblD2.AutoSize = True
        Me.LblD2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblD2.Location = New System.Drawing.Point(5, 48)
        Me.LblD2.Name = "LblD2"
        Me.LblD2.Size = New System.Drawing.Size(64, 19)
        Me.LblD2.TabIndex = 4
        Me.LblD2.Text = "Voltage:"
        '
        'LblF1
        '
        Me.LblF1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblF1.AutoSize = True
        Me.LblF1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblF1.Location = New System.Drawing.Point(3, 28)
        Me.LblF1.Name = "LblF1"
        Me.LblF1.Size = New System.Drawing.Size(125, 19)
        Me.LblF1.TabIndex = 0
        Me.LblF1.Text = "Refrigerant Inlet:"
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
        Me.GrpW.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpW.Location = New System.Drawing.Point(381, 270)
        Me.GrpW.Name = "GrpW"
        Me.GrpW.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GrpW.Size = New System.Drawing.Size(359, 141)
        Me.GrpW.TabIndex = 7
        Me.GrpW.TabStop = False
        Me.GrpW.Text = "Coil Spec."
        '
        'LblW5
        '
        Me.LblW5.AutoSize = True
        Me.LblW5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblW5.Location = New System.Drawing.Point(3, 113)
        Me.LblW5.Name = "LblW5"
        Me.LblW5.Size = New System.Drawing.Size(44, 19)
        Me.LblW5.TabIndex = 0
        Me.LblW5.Text = "Inlet:"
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
        Me.GrpF.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrpF.Location = New System.Drawing.Point(12, 414)
        Me.GrpF.Name = "GrpF"
        Me.GrpF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GrpF.Size = New System.Drawing.Size(363, 116)
        Me.GrpF.TabIndex = 13
        Me.GrpF.TabStop = False
        Me.GrpF.Text = "Fan Spec."
        '
        'LblF4
        '
        Me.LblF4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblF4.AutoSize = True
        Me.LblF4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblF4.Location = New System.Drawing.Point(4, 88)
        Me.LblF4.Name = "LblF4"
        Me.LblF4.Size = New System.Drawing.Size(55, 19)
        Me.LblF4.TabIndex = 8
        Me.LblF4.Text = "Speed:"
        '
        'LblF2
        '
        Me.LblF2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblF2.AutoSize = True
        Me.LblF2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblF2.Location = New System.Drawing.Point(3, 49)
        Me.LblF2.Name = "LblF2"
        Me.LblF2.Size = New System.Drawing.Size(138, 19)
        Me.LblF2.TabIndex = 1
        Me.LblF2.Text = "Refrigerant Outlet:"
        '
        'LblF3
        '
        Me.LblF3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LblF3.AutoSize = True
        Me.LblF3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblF3.Location = New System.Drawing.Point(2, 68)
        Me.LblF3.Name = "LblF3"
        Me.LblF3.Size = New System.Drawing.Size(65, 19)
        Me.LblF3.TabIndex = 2
        Me.LblF3.Text = "Current:"
        Me.LblF3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtF1
        '
        Me.TxtF1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TxtF1.BackColor = System.Drawing.Color.White
        Me.TxtF1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtF1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtF1.Location = New System.Drawing.Point(142, 25)
        Me.TxtF1.Name = "TxtF1"
        Me.TxtF1.ReadOnly = True
        Me.TxtF1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtF1.Size = New System.Drawing.Size(170, 20)
        Me.TxtF1.TabIndex = 5
        '
        'TxtF2
        '
        Me.TxtF2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TxtF2.BackColor = System.Drawing.Color.White
        Me.TxtF2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtF2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtF2.Location = New System.Drawing.Point(144, 49)
        Me.TxtF2.Name = "TxtF2"
        Me.TxtF2.ReadOnly = True
        Me.TxtF2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtF2.Size = New System.Drawing.Size(182, 20)
        Me.TxtF2.TabIndex = 6
        '
        'TxtF3
        '
        Me.TxtF3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TxtF3.BackColor = System.Drawing.Color.White
        Me.TxtF3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtF3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtF3.Location = New System.Drawing.Point(138, 67)
        Me.TxtF3.Name = "TxtF3"
        Me.TxtF3.ReadOnly = True
        Me.TxtF3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtF3.Size = New System.Drawing.Size(182, 20)
        Me.TxtF3.TabIndex = 7
        '
        'TxtF4
        '
        Me.TxtF4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TxtF4.BackColor = System.Drawing.Color.White
        Me.TxtF4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtF4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtF4.Location = New System.Drawing.Point(122, 87)
        Me.TxtF4.Name = "TxtF4"
        Me.TxtF4.ReadOnly = True
        Me.TxtF4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtF4.Size = New System.Drawing.Size(185, 20)
        Me.TxtF4.TabIndex = 7
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.Cyrerio.My.Resources.Resources.logo2
        Me.PictureBox2.Location = New System.Drawing.Point(292, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(168, 50)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 17
        Me.PictureBox2.TabStop = False
        '
        'FrmPrintEN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(751, 772)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.TxtDate)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GrpD)
        Me.Controls.Add(Me.GrpW)
        Me.Controls.Add(Me.GrpF)
        Me.Controls.Add(Me.PictureBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPrintEN"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpD.ResumeLayout(False)
        Me.GrpD.PerformLayout()
        Me.GrpW.ResumeLayout(False)
        Me.GrpW.PerformLayout()
        Me.GrpF.ResumeLayout(False)
        Me.GrpF.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtW3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LblMdl As System.Windows.Forms.Label
    Friend WithEvents TxtC1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC5 As System.Windows.Forms.TextBox
    Friend WithEvents LblC1 As System.Windows.Forms.Label
    Friend WithEvents LblC3 As System.Windows.Forms.Label
    Friend WithEvents LblC5 As System.Windows.Forms.Label
    Friend WithEvents TxtW1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtU4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtW2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtU5 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LblU3 As System.Windows.Forms.Label
    Friend WithEvents LblU2 As System.Windows.Forms.Label
    Friend WithEvents TxtW5 As System.Windows.Forms.TextBox
    Friend WithEvents TxtU1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtU2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtU3 As System.Windows.Forms.TextBox
    Friend WithEvents LblU4 As System.Windows.Forms.Label
    Friend WithEvents LblU5 As System.Windows.Forms.Label
    Friend WithEvents TxtW4 As System.Windows.Forms.TextBox
    Friend WithEvents LblW1 As System.Windows.Forms.Label
    Friend WithEvents LblW2 As System.Windows.Forms.Label
    Friend WithEvents LblW3 As System.Windows.Forms.Label
    Friend WithEvents LblW4 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TxtP1 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TxtP3 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TxtDate As System.Windows.Forms.TextBox
    Friend WithEvents TxtP4 As System.Windows.Forms.TextBox
    Friend WithEvents Pif As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtP2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtP5 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GrpD As System.Windows.Forms.GroupBox
    Friend WithEvents TxtD1 As System.Windows.Forms.TextBox
    Friend WithEvents LblD1 As System.Windows.Forms.Label
    Friend WithEvents TxtD2 As System.Windows.Forms.TextBox
    Friend WithEvents LblD2 As System.Windows.Forms.Label
    Friend WithEvents GrpW As System.Windows.Forms.GroupBox
    Friend WithEvents LblW5 As System.Windows.Forms.Label
    Friend WithEvents GrpF As System.Windows.Forms.GroupBox
    Friend WithEvents LblF4 As System.Windows.Forms.Label
    Friend WithEvents LblF1 As System.Windows.Forms.Label
    Friend WithEvents LblF2 As System.Windows.Forms.Label
    Friend WithEvents LblF3 As System.Windows.Forms.Label
    Friend WithEvents TxtF1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtF2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtF3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtF4 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtC6 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LblC4 As System.Windows.Forms.Label
    Friend WithEvents LblC6 As System.Windows.Forms.Label
End Class
