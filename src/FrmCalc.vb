' Declares a Windows Forms window: its control fields, how it releases its component container,
' and class-level arrays and scalars kept as form state. The constructor runs InitializeComponent,
' and Dispose frees the container before the base form. The arrays are allocated as each instance
' is created, so every Double element starts at 0 and every String element at Nothing until other
' code fills them.
Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmCalc
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the container throws, so the
        ' base form's window and resources are still released.
        Try
            ' Both conditions are needed: components is released only on an explicit Dispose call,
            ' not during finalization, and it can be Nothing when the form holds no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call runs last, after this form's own container has been released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses receive these controls' events, and assigning a
    ''' new control to a field moves those handlers to it. Friend lets other code in the same
    ''' assembly reach the controls directly.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LblDTEvap As System.Windows.Forms.Label
    Friend WithEvents LblTEvap As System.Windows.Forms.Label
    Friend WithEvents LblCapEvap As System.Windows.Forms.Label
    Friend WithEvents TxtTEvap As System.Windows.Forms.TextBox
    Friend WithEvents TxtDTEvap As System.Windows.Forms.TextBox
    Friend WithEvents TxtCapEvap As System.Windows.Forms.TextBox
    Friend WithEvents BtnEvap As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents RbtnA As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnE As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnT As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnF As System.Windows.Forms.RadioButton
    Friend WithEvents CmbxRef As System.Windows.Forms.ComboBox
    Friend WithEvents LblRef As System.Windows.Forms.Label
    Friend WithEvents MnuCalc As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowStartPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnCond As System.Windows.Forms.Button
    Friend WithEvents LblDTCond As System.Windows.Forms.Label
    Friend WithEvents LblCapCond As System.Windows.Forms.Label
    Friend WithEvents TxtCapCond As System.Windows.Forms.TextBox
    Friend WithEvents TxtDTCond As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RbtnH As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnS As System.Windows.Forms.RadioButton
    Friend WithEvents PnlCond As System.Windows.Forms.Panel
    Friend WithEvents PnlWCond As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtTAb As System.Windows.Forms.TextBox
    Friend WithEvents TxtWCap As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents AbBorj As System.Windows.Forms.RadioButton
    Friend WithEvents AbShahr As System.Windows.Forms.RadioButton
    Friend WithEvents AbDarya As System.Windows.Forms.RadioButton
    Friend WithEvents AbRud As System.Windows.Forms.RadioButton
    Friend WithEvents AbSakht As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents BtnWCond As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnEnt As System.Windows.Forms.Button
    Friend WithEvents BtnRet As System.Windows.Forms.Button
    Friend WithEvents Cond As System.Windows.Forms.Button
    Friend WithEvents WCond As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RbtnSteel As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnAhan As System.Windows.Forms.RadioButton
    Friend WithEvents CmbxWkW As System.Windows.Forms.ComboBox
    Friend WithEvents CmbxEkW As System.Windows.Forms.ComboBox
    Friend WithEvents CmbxCkW As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' VB array bounds are upper indices, so this holds 4 × 4 × 10 = 160 Double values, indexed 0
    ''' to 3, 0 to 3 and 0 to 9.
    ''' </summary>
    Dim ArrEvap(3, 3, 9) As Double
    ''' <summary>
    ''' The first three dimensions match ArrEvap's, with a fourth of size 6, giving 960 strings, six
    ''' per ArrEvap element.
    ''' </summary>
    Dim TxtEvap(3, 3, 9, 5) As String
    Dim EvapCap As Double
    Dim FRef As Double

    ''' <summary>
    ''' Holds 3 × 2 × 19 = 114 Double values.
    ''' </summary>
    Dim ArrCond(2, 1, 18) As Double
    ''' <summary>
    ''' The dimensions match ArrCond's last two, with a third of size 6, giving 2 × 19 × 6 = 228
    ''' strings.
    ''' </summary>
    Dim TxtCond(1, 18, 5) As String
    Dim CondCap As Double
    Dim Zarib As Double

    ''' <summary>
    ''' Holds 5 × 9 = 45 Double values.
    ''' </summary>
    Dim ArrWCond(4, 8) As Double
    ''' <summary>
    ''' Uses ArrWCond's two dimensions plus a third of size 7, giving 315 strings.
    ''' </summary>
    Dim TxtWCond(4, 8, 6) As String
    Dim WCondCap As Double
    Dim Fkir As Double
    Dim TAB As Double

    ''' <summary>
    ''' These Dim fields have no access modifier, so at class level they are Private to this form.
    ''' </summary>
    Dim DT As Integer
    Dim ET As Double
    Dim Capacity As Double
    Dim a As Integer
    Dim b As Integer
    Dim c As Integer
    Dim d As Integer
    Dim FUnit As Double

    ''' <summary>
    ''' Code added to this constructor should come after InitializeComponent, because the WithEvents
    ''' control fields are Nothing until they are assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
