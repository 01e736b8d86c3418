<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmInfEN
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
        Me.LblP1 = New System.Windows.Forms.Label()
        Me.TxtP1 = New System.Windows.Forms.TextBox()
        Me.LblP2 = New System.Windows.Forms.Label()
        Me.TxtP2 = New System.Windows.Forms.TextBox()
        Me.LblP3 = New System.Windows.Forms.Label()
        Me.TxtP3 = New System.Windows.Forms.TextBox()
        Me.LblP4 = New System.Windows.Forms.Label()
        Me.TxtP4 = New System.Windows.Forms.TextBox()
        Me.LblP5 = New System.Windows.Forms.Label()
        Me.TxtP5 = New System.Windows.Forms.TextBox()
        Me.BtnOk = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LblP1
        '
        Me.LblP1.Location = New System.Drawing.Point(12, 18)
        Me.LblP1.Name = "LblP1"
        Me.LblP1.Size = New System.Drawing.Size(104, 20)
        Me.LblP1.TabIndex = 0
        Me.LblP1.Text = "Customer Name:"
        '
        'TxtP1
        '
        Me.TxtP1.Location = New System.Drawing.Point(122, 15)
        Me.TxtP1.Name = "TxtP1"
        Me.TxtP1.Size = New System.Drawing.Size(300, 20)
        Me.TxtP1.TabIndex = 1
        '
        'LblP2
        '
        Me.LblP2.Location = New System.Drawing.Point(12, 48)
        Me.LblP2.Name = "LblP2"
        Me.LblP2.Size = New System.Drawing.Size(104, 20)
        Me.LblP2.TabIndex = 2
        Me.LblP2.Text = "City:"
        '
        'TxtP2
        '
        Me.TxtP2.Location = New System.Drawing.Point(122, 45)
        Me.TxtP2.Name = "TxtP2"
        Me.TxtP2.Size = New System.Drawing.Size(300, 20)
        Me.TxtP2.TabIndex = 3
        '
        'LblP3
        '
        Me.LblP3.Location = New System.Drawing.Point(12, 78)
        Me.LblP3.Name = "LblP3"
        Me.LblP3.Size = New System.Drawing.Size(104, 20)
        Me.LblP3.TabIndex = 4
        Me.LblP3.Text = "Telephone:"
        '
        'TxtP3
        '
        Me.TxtP3.Location = New System.Drawing.Point(122, 75)
        Me.TxtP3.Name = "TxtP3"
        Me.TxtP3.Size = New System.Drawing.Size(300, 20)
        Me.TxtP3.TabIndex = 5
        '
        'LblP4
        '
        Me.LblP4.Location = New System.Drawing.Point(12, 108)
        Me.LblP4.Name = "LblP4"
        Me.LblP4.Size = New System.Drawing.Size(104, 20)
        Me.LblP4.TabIndex = 6
        Me.LblP4.Text = "Fax:"
        '
        'TxtP4
        '
        Me.TxtP4.Location = New System.Drawing.Point(122, 105)
        Me.TxtP4.Name = "TxtP4"
        Me.TxtP4.Size = New System.Drawing.Size(300, 20)
        Me.TxtP4.TabIndex = 7
        '
        'LblP5
        '
        Me.LblP5.Location = New System.Drawing.Point(12, 138)
        Me.LblP5.Name = "LblP5"
        Me.LblP5.Size = New System.Drawing.Size(104, 20)
        Me.LblP5.TabIndex = 8
        Me.LblP5.Text = "Address:"
        '
        'TxtP5
        '
        Me.TxtP5.Location = New System.Drawing.Point(122, 135)
        Me.TxtP5.Name = "TxtP5"
        Me.TxtP5.Size = New System.Drawing.Size(300, 20)
        Me.TxtP5.TabIndex = 9
        '
        'BtnOk
        '
        Me.BtnOk.Location = New System.Drawing.Point(175, 165)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.Size = New System.Drawing.Size(100, 28)
        Me.BtnOk.TabIndex = 10
        Me.BtnOk.Text = "OK"
        Me.BtnOk.UseVisualStyleBackColor = True
        '
        'FrmInfEN
        '
        Me.AcceptButton = Me.BtnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(450, 205)
        Me.Controls.Add(Me.BtnOk)
        Me.Controls.Add(Me.TxtP5)
        Me.Controls.Add(Me.LblP5)
        Me.Controls.Add(Me.TxtP4)
        Me.Controls.Add(Me.LblP4)
        Me.Controls.Add(Me.TxtP3)
        Me.Controls.Add(Me.LblP3)
        Me.Controls.Add(Me.TxtP2)
        Me.Controls.Add(Me.LblP2)
        Me.Controls.Add(Me.TxtP1)
        Me.Controls.Add(Me.LblP1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmInfEN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Information"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblP1 As System.Windows.Forms.Label
    Friend WithEvents TxtP1 As System.Windows.Forms.TextBox
    Friend WithEvents LblP2 As System.Windows.Forms.Label
    Friend WithEvents TxtP2 As System.Windows.Forms.TextBox
    Friend WithEvents LblP3 As System.Windows.Forms.Label
    Friend WithEvents TxtP3 As System.Windows.Forms.TextBox
    Friend WithEvents LblP4 As System.Windows.Forms.Label
    Friend WithEvents TxtP4 As System.Windows.Forms.TextBox
    Friend WithEvents LblP5 As System.Windows.Forms.Label
    Friend WithEvents TxtP5 As System.Windows.Forms.TextBox
    Friend WithEvents BtnOk As System.Windows.Forms.Button
End Class
