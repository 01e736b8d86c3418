<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmP1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmP1))
        Me.LblInf6 = New System.Windows.Forms.Label
        Me.LblInf4 = New System.Windows.Forms.Label
        Me.LblInf3 = New System.Windows.Forms.Label
        Me.LblInf2 = New System.Windows.Forms.Label
        Me.LblInf5 = New System.Windows.Forms.Label
        Me.BtnComp = New System.Windows.Forms.Button
        Me.BtnEvap = New System.Windows.Forms.Button
        Me.BtnEvapC = New System.Windows.Forms.Button
        Me.BtnACondC = New System.Windows.Forms.Button
        Me.BtnWCond = New System.Windows.Forms.Button
        Me.BtnACond = New System.Windows.Forms.Button
        Me.BtnWCondC = New System.Windows.Forms.Button
        Me.BtnCalc = New System.Windows.Forms.Button
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.titr = New System.Windows.Forms.Label
        Me.calibri = New System.Windows.Forms.Label
        Me.calibri12 = New System.Windows.Forms.Label
        Me.Inf2En = New System.Windows.Forms.Label
        Me.Inf3EN = New System.Windows.Forms.Label
        Me.Inf4EN = New System.Windows.Forms.Label
        Me.Inf5EN = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LblInf6
        '
        Me.LblInf6.BackColor = System.Drawing.Color.Transparent
        Me.LblInf6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInf6.Location = New System.Drawing.Point(383, 336)
        Me.LblInf6.Name = "LblInf6"
        Me.LblInf6.Size = New System.Drawing.Size(168, 45)
        Me.LblInf6.TabIndex = 8
        Me.LblInf6.Text = "www.syreren.com  info@syreren.com"
        Me.LblInf6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblInf4
        '
        Me.LblInf4.AutoSize = True
        Me.LblInf4.BackColor = System.Drawing.Color.Transparent
        Me.LblInf4.Font = New System.Drawing.Font("B Koodak", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblInf4.Location = New System.Drawing.Point(392, 281)
        Me.LblInf4.Name = "LblInf4"
        Me.LblInf4.Size = New System.Drawing.Size(142, 23)
        Me.LblInf4.TabIndex = 9
        Me.LblInf4.Text = "خیابان نمونه - شماره 12"
        '
        'LblInf3
        '
        Me.LblInf3.AutoSize = True
        Me.LblInf3.BackColor = System.Drawing.Color.Transparent
        Me.LblInf3.Font = New System.Drawing.Font("B Koodak", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblInf3.Location = New System.Drawing.Point(380, 258)
        Me.LblInf3.Name = "LblInf3"
        Me.LblInf3.Size = New System.Drawing.Size(168, 23)
        Me.LblInf3.TabIndex = 10
        Me.LblInf3.Text = "شهر نمونه - خیابان اصلی"
        '
        'LblInf2
        '
        Me.LblInf2.AutoSize = True
        Me.LblInf2.BackColor = System.Drawing.Color.Transparent
        Me.LblInf2.Font = New System.Drawing.Font("B Yekan", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblInf2.Location = New System.Drawing.Point(335, 136)
        Me.LblInf2.Name = "LblInf2"
        Me.LblInf2.Size = New System.Drawing.Size(255, 26)
        Me.LblInf2.TabIndex = 11
        Me.LblInf2.Text = "تولید و تجهیز سیستم های برودتی"
        '
        'LblInf5
        '
        Me.LblInf5.AutoSize = True
        Me.LblInf5.BackColor = System.Drawing.Color.Transparent
        Me.LblInf5.Font = New System.Drawing.Font("B Koodak", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LblInf5.Location = New System.Drawing.Point(368, 311)
        Me.LblInf5.Name = "LblInf5"
        Me.LblInf5.Size = New System.Drawing.Size(198, 23)
        Me.LblInf5.TabIndex = 12
        Me.LblInf5.Text = "تلفن: 1-5550100  فاکس: 5550102"
        '
        'BtnComp
        '
        Me.BtnComp.Font = New System.Drawing.Font("B Titr", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnComp.Location = New System.Drawing.Point(23, 46)
        Me.BtnComp.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnComp.Name = "BtnComp"
        Me.BtnComp.Size = New System.Drawing.Size(305, 42)
        Me.BtnComp.TabIndex = 15
        Me.BtnComp.Text = "انتخاب دستگاه بر اساس کمپرسور"
        Me.BtnComp.UseVisualStyleBackColor = True
        '
        'BtnEvap
        '
        Me.BtnEvap.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnEvap.Location = New System.Drawing.Point(23, 275)
        Me.BtnEvap.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnEvap.Name = "BtnEvap"
        Me.BtnEvap.Size = New System.Drawing.Size(178, 39)
        Me.BtnEvap.TabIndex = 16
        Me.BtnEvap.Text = "اواپراتور"
        Me.BtnEvap.UseVisualStyleBackColor = True
        '
        'BtnEvapC
        '
        Me.BtnEvapC.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnEvapC.Location = New System.Drawing.Point(23, 88)
        Me.BtnEvapC.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnEvapC.Name = "BtnEvapC"
        Me.BtnEvapC.Size = New System.Drawing.Size(178, 39)
        Me.BtnEvapC.TabIndex = 17
        Me.BtnEvapC.Text = "اواپراتور"
        Me.BtnEvapC.UseVisualStyleBackColor = True
        '
        'BtnACondC
        '
        Me.BtnACondC.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnACondC.Location = New System.Drawing.Point(23, 126)
        Me.BtnACondC.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnACondC.Name = "BtnACondC"
        Me.BtnACondC.Size = New System.Drawing.Size(178, 39)
        Me.BtnACondC.TabIndex = 18
        Me.BtnACondC.Text = "کندانسور هوایی"
        Me.BtnACondC.UseVisualStyleBackColor = True
        '
        'BtnWCond
        '
        Me.BtnWCond.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnWCond.Location = New System.Drawing.Point(23, 351)
        Me.BtnWCond.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnWCond.Name = "BtnWCond"
        Me.BtnWCond.Size = New System.Drawing.Size(178, 39)
        Me.BtnWCond.TabIndex = 19
        Me.BtnWCond.Text = "کندانسور آبی"
        Me.BtnWCond.UseVisualStyleBackColor = True
        '
        'BtnACond
        '
        Me.BtnACond.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnACond.Location = New System.Drawing.Point(23, 313)
        Me.BtnACond.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnACond.Name = "BtnACond"
        Me.BtnACond.Size = New System.Drawing.Size(178, 39)
        Me.BtnACond.TabIndex = 20
        Me.BtnACond.Text = "کندانسور هوایی"
        Me.BtnACond.UseVisualStyleBackColor = True
        '
        'BtnWCondC
        '
        Me.BtnWCondC.Font = New System.Drawing.Font("B Titr", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnWCondC.Location = New System.Drawing.Point(23, 164)
        Me.BtnWCondC.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnWCondC.Name = "BtnWCondC"
        Me.BtnWCondC.Size = New System.Drawing.Size(178, 39)
        Me.BtnWCondC.TabIndex = 21
        Me.BtnWCondC.Text = "کندانسور آبی"
        Me.BtnWCondC.UseVisualStyleBackColor = True
        '
        'BtnCalc
        '
        Me.BtnCalc.Font = New System.Drawing.Font("B Titr", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.BtnCalc.Location = New System.Drawing.Point(23, 234)
        Me.BtnCalc.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCalc.Name = "BtnCalc"
        Me.BtnCalc.Size = New System.Drawing.Size(305, 42)
        Me.BtnCalc.TabIndex = 22
        Me.BtnCalc.Text = "انتخاب دستگاه بر اساس محاسبات"
        Me.BtnCalc.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel1.Font = New System.Drawing.Font("B Yekan", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(474, 7)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(41, 20)
        Me.LinkLabel1.TabIndex = 23
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "فارسی"
        Me.LinkLabel1.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(397, 8)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(52, 18)
        Me.LinkLabel2.TabIndex = 24
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "English"
        '
        'titr
        '
        Me.titr.AutoSize = True
        Me.titr.BackColor = System.Drawing.Color.Transparent
        Me.titr.Font = New System.Drawing.Font("B Titr", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.titr.Location = New System.Drawing.Point(262, 250)
        Me.titr.Name = "titr"
        Me.titr.Size = New System.Drawing.Size(0, 33)
        Me.titr.TabIndex = 25
        '
        'calibri
        '
        Me.calibri.AutoSize = True
        Me.calibri.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calibri.Location = New System.Drawing.Point(514, 348)
        Me.calibri.Name = "calibri"
        Me.calibri.Size = New System.Drawing.Size(0, 23)
        Me.calibri.TabIndex = 29
        '
        'calibri12
        '
        Me.calibri12.AutoSize = True
        Me.calibri12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calibri12.Location = New System.Drawing.Point(419, 352)
        Me.calibri12.Name = "calibri12"
        Me.calibri12.Size = New System.Drawing.Size(0, 18)
        Me.calibri12.TabIndex = 30
        '
        'Inf2En
        '
        Me.Inf2En.BackColor = System.Drawing.Color.Transparent
        Me.Inf2En.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inf2En.Location = New System.Drawing.Point(328, 97)
        Me.Inf2En.Margin = New System.Windows.Forms.Padding(0)
        Me.Inf2En.Name = "Inf2En"
        Me.Inf2En.Size = New System.Drawing.Size(279, 53)
        Me.Inf2En.TabIndex = 32
        Me.Inf2En.Text = "Manufacturing and  Equipping Refrigeration Systems"
        Me.Inf2En.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Inf2En.Visible = False
        '
        'Inf3EN
        '
        Me.Inf3EN.AutoSize = True
        Me.Inf3EN.BackColor = System.Drawing.Color.Transparent
        Me.Inf3EN.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inf3EN.Location = New System.Drawing.Point(386, 271)
        Me.Inf3EN.Name = "Inf3EN"
        Me.Inf3EN.Size = New System.Drawing.Size(167, 15)
        Me.Inf3EN.TabIndex = 33
        Me.Inf3EN.Text = "No. 12 - Sample St."
        Me.Inf3EN.Visible = False
        '
        'Inf4EN
        '
        Me.Inf4EN.AutoSize = True
        Me.Inf4EN.BackColor = System.Drawing.Color.Transparent
        Me.Inf4EN.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inf4EN.Location = New System.Drawing.Point(387, 286)
        Me.Inf4EN.Name = "Inf4EN"
        Me.Inf4EN.Size = New System.Drawing.Size(161, 15)
        Me.Inf4EN.TabIndex = 34
        Me.Inf4EN.Text = "Main Ave. - Sample City"
        Me.Inf4EN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Inf4EN.Visible = False
        '
        'Inf5EN
        '
        Me.Inf5EN.BackColor = System.Drawing.Color.Transparent
        Me.Inf5EN.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Inf5EN.Location = New System.Drawing.Point(397, 300)
        Me.Inf5EN.Margin = New System.Windows.Forms.Padding(0)
        Me.Inf5EN.Name = "Inf5EN"
        Me.Inf5EN.Size = New System.Drawing.Size(142, 45)
        Me.Inf5EN.TabIndex = 35
        Me.Inf5EN.Text = "Tel.: +00 00 5550100-1  Fax: +00 00 5550102"
        Me.Inf5EN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Inf5EN.Visible = False
        '
        'FrmP1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(601, 433)
        Me.Controls.Add(Me.calibri12)
        Me.Controls.Add(Me.calibri)
        Me.Controls.Add(Me.titr)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.BtnCalc)
        Me.Controls.Add(Me.BtnWCondC)
        Me.Controls.Add(Me.BtnACond)
        Me.Controls.Add(Me.BtnWCond)
        Me.Controls.Add(Me.BtnACondC)
        Me.Controls.Add(Me.BtnEvapC)
        Me.Controls.Add(Me.BtnEvap)
        Me.Controls.Add(Me.BtnComp)
        Me.Controls.Add(Me.LblInf5)
        Me.Controls.Add(Me.LblInf3)
        Me.Controls.Add(Me.LblInf4)
        Me.Controls.Add(Me.LblInf6)
        Me.Controls.Add(Me.Inf4EN)
        Me.Controls.Add(Me.Inf3EN)
        Me.Controls.Add(Me.Inf5EN)
        Me.Controls.Add(Me.LblInf2)
        Me.Controls.Add(Me.Inf2En)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmP1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SYREREN"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblInf6 As System.Windows.Forms.Label
    Friend WithEvents LblInf4 As System.Windows.Forms.Label
    Friend WithEvents LblInf3 As System.Windows.Forms.Label
    Friend WithEvents LblInf2 As System.Windows.Forms.Label
    Friend WithEvents LblInf5 As System.Windows.Forms.Label
    Friend WithEvents BtnComp As System.Windows.Forms.Button
    Friend WithEvents BtnEvap As System.Windows.Forms.Button
    Friend WithEvents BtnEvapC As System.Windows.Forms.Button
    Friend WithEvents BtnACondC As System.Windows.Forms.Button
    Friend WithEvents BtnWCond As System.Windows.Forms.Button
    Friend WithEvents BtnACond As System.Windows.Forms.Button
    Friend WithEvents BtnWCondC As System.Windows.Forms.Button
    Friend WithEvents BtnCalc As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents titr As System.Windows.Forms.Label
    Friend WithEvents calibri As System.Windows.Forms.Label
    Friend WithEvents calibri12 As System.Windows.Forms.Label
    Friend WithEvents Inf2En As System.Windows.Forms.Label
    Friend WithEvents Inf3EN As System.Windows.Forms.Label
    Friend WithEvents Inf4EN As System.Windows.Forms.Label
    Friend WithEvents Inf5EN As System.Windows.Forms.Label
End Class
