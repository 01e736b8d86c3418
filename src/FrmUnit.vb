' Holds a Windows Forms window's controls as WithEvents fields, together with fixed-size numeric
' and text arrays and scalar values kept as per-form state. The constructor builds the controls
' through InitializeComponent. Dispose releases the designer's component container before the base
' form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmUnit
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in this class attach to these controls' events with a Handles
    ''' clause; each field holds Nothing until something assigns it.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RBtnGarm_Cond As System.Windows.Forms.RadioButton
    Friend WithEvents RBtnMid_Cond As System.Windows.Forms.RadioButton
    Friend WithEvents RBtnSard_Cond As System.Windows.Forms.RadioButton
    Friend WithEvents LblEnv_Cond As System.Windows.Forms.Label
    Friend WithEvents RbtnH As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnS As System.Windows.Forms.RadioButton
    Friend WithEvents TabWCond As System.Windows.Forms.TabPage
    Friend WithEvents RbtnSteel As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnAhan As System.Windows.Forms.RadioButton
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents BtnWCond As System.Windows.Forms.Button
    Friend WithEvents GrpAb As System.Windows.Forms.GroupBox
    Friend WithEvents AbRud As System.Windows.Forms.RadioButton
    Friend WithEvents AbShahr As System.Windows.Forms.RadioButton
    Friend WithEvents AbBorj As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GrpSard As System.Windows.Forms.GroupBox
    Friend WithEvents RbtnWPain As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnWbala As System.Windows.Forms.RadioButton
    Friend WithEvents GrpComp As System.Windows.Forms.GroupBox
    Friend WithEvents CmbxWComp As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RbtnWBitz As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnWDWM As System.Windows.Forms.RadioButton
    Friend WithEvents AbDarya As System.Windows.Forms.RadioButton
    Friend WithEvents AbSakht As System.Windows.Forms.RadioButton
    Friend WithEvents GrpTAb As System.Windows.Forms.GroupBox
    Friend WithEvents RbtnTah As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmbxTAb As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' A CheckedListBox lets several items be checked at once, while radio buttons sharing one
    ''' container allow only one checked at a time.
    ''' </summary>
    Friend WithEvents LBHava As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtnCRet As System.Windows.Forms.Button
    Friend WithEvents BtnWRet As System.Windows.Forms.Button
    Friend WithEvents BtnERet As System.Windows.Forms.Button
    Friend WithEvents RbtnTahC As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Visual Basic array bounds are inclusive upper indices, so ArrDWM(28, 4, 2) holds 29 × 5 × 3
    ''' = 435 Doubles, all zero until filled; every array below follows the same rule.
    ''' </summary>
    Dim ArrDWM(28, 4, 2) As Double
    Dim ArrBitz(23, 4, 2) As Double
    Dim ArrDWM1(19, 4, 2) As Double
    Dim ArrBitz1(18, 4, 2) As Double
    Dim ArrDWM4(33, 4, 2) As Double
    Dim ArrBitz4(23, 4, 2) As Double
    Dim ArrEvap(2, 3, 9) As Double
    ''' <summary>
    ''' TxtEvap shares ArrEvap's first three bounds and adds a fourth of six slots, giving 3 × 4 ×
    ''' 10 × 6 = 720 strings, each Nothing until set.
    ''' </summary>
    Dim TxtEvap(2, 3, 9, 5) As String
    Dim CompCap As Double
    Dim EvapCap As Double
    Dim ArrDWMC(44, 2, 2) As Double
    Dim ArrBitzC(28, 2, 2) As Double
    Dim ArrDWMC1(22, 2, 2) As Double
    Dim ArrBitzC1(18, 2, 2) As Double
    Dim ArrDWMC4(40, 2, 2) As Double
    Dim ArrBitzC4(28, 2, 2) As Double
    ''' <summary>
    ''' ArrCond has a leading dimension that TxtCond lacks: ArrCond holds 3 × 2 × 19 = 114 Doubles,
    ''' while TxtCond holds 2 × 19 × 6 = 228 strings.
    ''' </summary>
    Dim ArrCond(2, 1, 18) As Double
    Dim TxtCond(1, 18, 5) As String
    Dim HeatRej As Double
    Dim CondCap As Double
    Dim ArrDWMW(24, 2) As Double
    Dim ArrBitzW(23, 2) As Double
    Dim ArrDWMW1(24, 2) As Double
    Dim ArrBitzW1(23, 2) As Double
    Dim ArrDWMW4(24, 2) As Double
    Dim ArrBitzW4(23, 2) As Double
    ''' <summary>
    ''' ArrWCond holds 5 × 9 = 45 Doubles and TxtWCond 5 × 9 × 7 = 315 strings.
    ''' </summary>
    Dim ArrWCond(4, 8) As Double
    Dim TxtWCond(4, 8, 6) As String
    Dim HeatW As Double
    Dim WCondCap As Double
    ''' <summary>
    ''' Dim at class level makes these fields Private; the Integers start at 0.
    ''' </summary>
    Dim a As Integer
    Dim b As Integer
    Dim c As Integer
    Dim d As Integer
    Dim FRef As Double
    Dim Zarib As Double
    ''' <summary>
    ''' Both Font fields start as Nothing.
    ''' </summary>
    Dim FontF As Font
    Dim FontE As Font

    ''' <summary>
    ''' Any setup added here belongs after InitializeComponent, which builds the form's controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' Managed components are released only on an explicit Dispose call, not from
            ' finalization, and the Nothing check skips a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
