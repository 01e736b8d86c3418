' Declares a Windows Forms window whose fields hold text boxes, labels, three buttons, a group box
' and a picture box, along with a few plain fields. The constructor builds the controls through
' InitializeComponent. Dispose releases the components container and then hands off to the base
' form. The Imports let members of Math and the drawing types be used without qualifying them.
Imports System.Math , System.drawing
Imports Microsoft.VisualBasic.CompilerServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmJavabEN
    Inherits System.Windows.Forms.Form

    Dim Code As Integer
    ''' <summary>
    ''' An upper bound of 4 gives five slots, indices 0 to 4, and each slot is Nothing until
    ''' something is assigned to it.
    ''' </summary>
    Dim txtmdl(4) As TextBox
    Dim i As Integer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means any method whose Handles clause names one of these fields is wired up when
    ''' the field is assigned. Until then each field is Nothing.
    ''' </summary>
    Friend WithEvents TxtF2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtF1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtFanNo1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtFanNo2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtMdl2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtMdl1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtFanDia4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtSath2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtSath1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtCap4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtHava2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtCap3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtCap2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtHava3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtNo4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Txt3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtFanDia3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtHava4 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtMdl4 As System.Windows.Forms.TextBox
    Friend WithEvents Txt2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtMdl3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtnCond_Jav As System.Windows.Forms.Button
    Friend WithEvents TxtHava1 As System.Windows.Forms.TextBox
    Friend WithEvents BtnCancel_Jav As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnRet As System.Windows.Forms.Button
    Friend WithEvents TxtCap1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtSath3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtNo1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtNo2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtNo3 As System.Windows.Forms.TextBox
    Friend WithEvents Txt5 As System.Windows.Forms.TextBox
    Friend WithEvents Txt6 As System.Windows.Forms.TextBox
    Friend WithEvents TxtSath4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtFanDia1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtFanDia2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtFanNo3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtFanNo4 As System.Windows.Forms.TextBox
    Friend WithEvents GrpJavab As System.Windows.Forms.GroupBox
    Friend WithEvents PicHeader As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' InitializeComponent must run first so the control fields are set before any other code reads
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is still disposed even if releasing the components
        ' throws.
        Try
            ' disposing is False when called from the finalizer, where other managed objects must
            ' not be touched, so the container is released only on an explicit dispose. The
            ' Nothing check covers the case where no container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
