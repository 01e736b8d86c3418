' A partial Windows Forms class whose constructor builds the controls through InitializeComponent
' and whose Dispose override releases the designer's component container. It declares WithEvents
' fields for its buttons, labels, group boxes, radio buttons, combo boxes, a picture box and a tab
' control. It also declares fixed-size Double and String arrays, scalar Doubles, four Integers and
' two Font fields, all of which are shared across the class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmUnitEN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent has to run first, because every WithEvents control field is Nothing
    ''' until it is assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure MyBase.Dispose still runs if components.Dispose throws.
        Try
            ' Child components are released only when disposing is True, meaning Dispose was
            ' called explicitly, and only if a container was created; otherwise just the base
            ' cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets Handles clauses attach to them, and assigning a new
    ''' control to a field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents BtnCancel_Evap As System.Windows.Forms.Button
    Friend WithEvents LblEvapNo_Evap As System.Windows.Forms.Label
    Friend WithEvents BtnEvap_Evap As System.Windows.Forms.Button
    Friend WithEvents GrpEnv_Evap As System.Windows.Forms.GroupBox
    Friend WithEvents RBtnGarm As System.Windows.Forms.RadioButton
    Friend WithEvents RBtnMid As System.Windows.Forms.RadioButton
    Friend WithEvents RBtnSard As System.Windows.Forms.RadioButton
    Friend WithEvents LblEnv_Evap As System.Windows.Forms.Label
    Friend WithEvents GrpSard_Evap As System.Windows.Forms.GroupBox
    Friend WithEvents RBtnPish As System.Windows.Forms.RadioButton
    Friend WithEvents Lbl4 As System.Windows.Forms.Label
    Friend WithEvents RBtnMee As System.Windows.Forms.RadioButton
    Friend WithEvents Lbl2 As System.Windows.Forms.Label
    Friend WithEvents LbLApp_Evap As System.Windows.Forms.Label
    Friend WithEvents Lbl1 As System.Windows.Forms.Label
    Friend WithEvents RBtnFru As System.Windows.Forms.RadioButton
    Friend WithEvents Lbl3 As System.Windows.Forms.Label
    Friend WithEvents PicCadr As System.Windows.Forms.PictureBox
    Friend WithEvents RBtnTun As System.Windows.Forms.RadioButton
    Friend WithEvents RBtnDai As System.Windows.Forms.RadioButton
    Friend WithEvents RBtnIce As System.Windows.Forms.RadioButton
    Friend WithEvents GrpComp_Evap As System.Windows.Forms.GroupBox
    Friend WithEvents CmbxCmpNo As System.Windows.Forms.ComboBox
    Friend WithEvents LblCompNo As System.Windows.Forms.Label
    Friend WithEvents CmbxCmpMdl_Evap As System.Windows.Forms.ComboBox
    Friend WithEvents LblCompMdl_Evap As System.Windows.Forms.Label
    Friend WithEvents RBtnBitzer_Evap As System.Windows.Forms.RadioButton
    Friend WithEvents RBtnDWM_Evap As System.Windows.Forms.RadioButton
    Friend WithEvents LblCompTyp_Evap As System.Windows.Forms.Label
    Friend WithEvents Tab As TabControl
    Friend WithEvents CmbxRef As System.Windows.Forms.ComboBox
    Friend WithEvents LblRef As System.Windows.Forms.Label
    Friend WithEvents RbtnTahC As System.Windows.Forms.RadioButton

#Region "variables"
    ''' <summary>
    ''' Visual Basic array bounds are inclusive, so 0 To 28, 0 To 4, 0 To 2 holds 29 × 5 × 3 = 435
    ''' Doubles, all starting at 0.
    ''' </summary>
    Dim ArrDWM(0 To 28, 0 To 4, 0 To 2) As Double
    Dim ArrBitz(0 To 23, 0 To 4, 0 To 2) As Double
    Dim ArrDWM1(0 To 19, 0 To 4, 0 To 2) As Double
    Dim ArrBitz1(0 To 18, 0 To 4, 0 To 2) As Double
    Dim ArrDWM4(0 To 33, 0 To 4, 0 To 2) As Double
    Dim ArrBitz4(0 To 23, 0 To 4, 0 To 2) As Double
    Dim ArrEvap(0 To 2, 0 To 3, 0 To 9) As Double
    ''' <summary>
    ''' Elements of a String array start as Nothing rather than as empty strings.
    ''' </summary>
    Dim TxtEvap(0 To 2, 0 To 3, 0 To 9, 0 To 5) As String
    Dim CompCap As Double, EvapCap As Double
    Dim ArrDWMC(0 To 44, 0 To 2, 0 To 2) As Double
    Dim ArrBitzC(0 To 28, 0 To 2, 0 To 2) As Double
    Dim ArrDWMC1(0 To 22, 0 To 2, 0 To 2) As Double
    Dim ArrBitzC1(0 To 18, 0 To 2, 0 To 2) As Double
    Dim ArrDWMC4(0 To 40, 0 To 2, 0 To 2) As Double
    Dim ArrBitzC4(0 To 28, 0 To 2, 0 To 2) As Double
    Dim ArrCond(0 To 2, 0 To 1, 0 To 18) As Double
    Dim TxtCond(0 To 1, 0 To 18, 0 To 5) As String
    Dim HeatRej As Double, CondCap As Double
    Dim ArrDWMW(0 To 24, 0 To 2) As Double
    Dim ArrBitzW(0 To 23, 0 To 2) As Double
    Dim ArrDWMW1(0 To 24, 0 To 2) As Double
    Dim ArrBitzW1(0 To 23, 0 To 2) As Double
    Dim ArrDWMW4(0 To 24, 0 To 2) As Double
    Dim ArrBitzW4(0 To 23, 0 To 2) As Double
    Dim ArrWCond(0 To 4, 0 To 8) As Double
    Dim TxtWCond(0 To 4, 0 To 8, 0 To 6) As String
    Dim HeatW As Double, WCondCap As Double
    ''' <summary>
    ''' In Visual Basic .NET the single As Integer clause applies to a, b, c and d alike, and each
    ''' starts at 0.
    ''' </summary>
    Dim a, b, c, d As Integer
    Dim FRef As Double, Zarib As Double 'Heat Rejection Factor
#End Region
#Region "char"
    ''' <summary>
    ''' Both Font fields stay Nothing until code assigns them.
    ''' </summary>
    Dim FontF As Font
    Dim FontE As Font
#End Region
End Class
