' Declares part of a Windows Forms window: its constructor, its Dispose override, its controls
' held as WithEvents fields, and private Double and String tables with scalar working values.
' Construction runs InitializeComponent first, and disposal releases the components container
' before the base Form cleans up. Each String table repeats the index shape of a Double table and
' adds one more dimension of text slots per numeric cell.
#Region " Imports "

Imports System.Math

#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmCalcEN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every control field below starts as Nothing, so InitializeComponent runs before anything
    ''' else in the constructor and the controls it creates exist before the form is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure MyBase.Dispose still runs if disposing the components
        ' container throws, so the base Form always gets to release its own resources.
        Try
            ' When disposing is False the call comes from finalization, and the managed components
            ' container is left alone; the IsNot Nothing check covers a form with no container.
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
    ''' WithEvents lets handlers bind to these controls through Handles clauses; assigning a
    ''' different control to one of these fields moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents WCond As System.Windows.Forms.Button
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnEnt As System.Windows.Forms.Button
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RbtnA As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnE As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnT As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnF As System.Windows.Forms.RadioButton
    Friend WithEvents LblCapEvap As System.Windows.Forms.Label
    Friend WithEvents LblTEvap As System.Windows.Forms.Label
    Friend WithEvents LblDTEvap As System.Windows.Forms.Label
    Friend WithEvents BtnEvap As System.Windows.Forms.Button
    Friend WithEvents TxtTEvap As System.Windows.Forms.TextBox
    Friend WithEvents TxtCapEvap As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtDTEvap As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowStartPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnWCond As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Cond As System.Windows.Forms.Button
    Friend WithEvents AbBorj As System.Windows.Forms.RadioButton
    Friend WithEvents AbShahr As System.Windows.Forms.RadioButton
    Friend WithEvents TxtDTCond As System.Windows.Forms.TextBox
    Friend WithEvents AbDarya As System.Windows.Forms.RadioButton
    Friend WithEvents AbRud As System.Windows.Forms.RadioButton
    Friend WithEvents AbSakht As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtTAb As System.Windows.Forms.TextBox
    Friend WithEvents TxtWCap As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtCapCond As System.Windows.Forms.TextBox
    Friend WithEvents PnlWCond As System.Windows.Forms.Panel
    Friend WithEvents PnlCond As System.Windows.Forms.Panel
    Friend WithEvents RbtnH As System.Windows.Forms.RadioButton
    Friend WithEvents LblCapCond As System.Windows.Forms.Label
    Friend WithEvents RbtnS As System.Windows.Forms.RadioButton
    Friend WithEvents LblDTCond As System.Windows.Forms.Label
    Friend WithEvents BtnCond As System.Windows.Forms.Button
    Friend WithEvents CmbxRef As System.Windows.Forms.ComboBox
    Friend WithEvents LblRef As System.Windows.Forms.Label
    Friend WithEvents BtnRet As System.Windows.Forms.Button
    Friend WithEvents MnuCalc As System.Windows.Forms.MenuStrip
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RbtnAhan As System.Windows.Forms.RadioButton
    Friend WithEvents RbtnSteel As System.Windows.Forms.RadioButton
    Friend WithEvents CmbxWkW As System.Windows.Forms.ComboBox
    Friend WithEvents CmbxCkW As System.Windows.Forms.ComboBox
    Friend WithEvents CmbxEkW As System.Windows.Forms.ComboBox

#Region " Variable Declaration "
    ''' <summary>
    ''' VB array bounds are inclusive upper indexes, so ArrEvap holds 4 x 4 x 10 = 160 Double
    ''' values.
    ''' </summary>
    Private ArrEvap(3, 3, 9) As Double
    ''' <summary>
    ''' TxtEvap uses the same first three indexes as ArrEvap plus a fourth of 0 to 5, giving six
    ''' strings per ArrEvap cell, 960 strings in all.
    ''' </summary>
    Private TxtEvap(3, 3, 9, 5) As String
    Private EvapCap As Double
    Private FRef As Double
    ''' <summary>
    ''' ArrCond holds 3 x 2 x 19 = 114 values; its first index (0 to 2) has no counterpart in
    ''' TxtCond.
    ''' </summary>
    Private ArrCond(2, 1, 18) As Double
    ''' <summary>
    ''' TxtCond matches only the last two ArrCond indexes (2 x 19 cells) with six strings each, so
    ''' the text for a given pair of those indexes is shared by all three values of ArrCond's first
    ''' index.
    ''' </summary>
    Private TxtCond(1, 18, 5) As String
    Private CondCap As Double
    Private Zarib As Double
    ''' <summary>
    ''' ArrWCond holds 5 x 9 = 45 values, and TxtWCond below gives each of those cells seven strings
    ''' (index 0 to 6).
    ''' </summary>
    Private ArrWCond(4, 8) As Double
    Private TxtWCond(4, 8, 6) As String
    Private WCondCap As Double
    Private Fkir As Double
    Private TAB As Double
    Private DT As Integer
    Private ET As Double
    Private Capacity As Double
    Private a As Integer
    Private b As Integer
    Private c As Integer
    Private d As Integer
    Private FUnit As Double
#End Region

End Class
