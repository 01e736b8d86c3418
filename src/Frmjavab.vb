' Declares a Windows Forms window whose fields hold many labels, a picture box, a tooltip and a
' button, plus an integer Code, a TextBox array and an integer i. The constructor builds the
' controls through InitializeComponent, and Dispose frees the component container before the base
' form does its own cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmJavab
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses receive these controls' events, and Friend
    ''' opens the fields to the rest of the assembly; each stays Nothing until InitializeComponent
    ''' assigns it.
    ''' </summary>
    Friend WithEvents LblCP3 As System.Windows.Forms.Label
    Friend WithEvents LblCP4 As System.Windows.Forms.Label
    Friend WithEvents LblFV2 As System.Windows.Forms.Label
    Friend WithEvents LblFV1 As System.Windows.Forms.Label
    Friend WithEvents LblCT4 As System.Windows.Forms.Label
    Friend WithEvents LblCW1 As System.Windows.Forms.Label
    Friend WithEvents LblCin1 As System.Windows.Forms.Label
    Friend WithEvents LblCi3 As System.Windows.Forms.Label
    Friend WithEvents LblCP2 As System.Windows.Forms.Label
    Friend WithEvents LblCi1 As System.Windows.Forms.Label
    Friend WithEvents LblCT2 As System.Windows.Forms.Label
    Friend WithEvents LblCP1 As System.Windows.Forms.Label
    Friend WithEvents LblCi2 As System.Windows.Forms.Label
    Friend WithEvents LblCT3 As System.Windows.Forms.Label
    Friend WithEvents LblCT1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Khat4 As System.Windows.Forms.Label
    Friend WithEvents Khat5 As System.Windows.Forms.Label
    Friend WithEvents Khat6 As System.Windows.Forms.Label
    Friend WithEvents LblW3 As System.Windows.Forms.Label
    Friend WithEvents LblW4 As System.Windows.Forms.Label
    Friend WithEvents LblRefi1 As System.Windows.Forms.Label
    Friend WithEvents LblW2 As System.Windows.Forms.Label
    Friend WithEvents LblW1 As System.Windows.Forms.Label
    Friend WithEvents LblDebi4 As System.Windows.Forms.Label
    Friend WithEvents LblTakh1 As System.Windows.Forms.Label
    Friend WithEvents LblRot4 As System.Windows.Forms.Label
    Friend WithEvents LblRefi2 As System.Windows.Forms.Label
    Friend WithEvents LblRefO1 As System.Windows.Forms.Label
    Friend WithEvents LblRefO3 As System.Windows.Forms.Label
    Friend WithEvents LblRefO2 As System.Windows.Forms.Label
    Friend WithEvents LblRot2 As System.Windows.Forms.Label
    Friend WithEvents LblRot3 As System.Windows.Forms.Label
    Friend WithEvents LblRefO4 As System.Windows.Forms.Label
    Friend WithEvents LblRefi3 As System.Windows.Forms.Label
    Friend WithEvents LblDebi3 As System.Windows.Forms.Label
    Friend WithEvents LblTakh4 As System.Windows.Forms.Label
    Friend WithEvents LblAb4 As System.Windows.Forms.Label
    Friend WithEvents LblTakh3 As System.Windows.Forms.Label
    Friend WithEvents LblRefi4 As System.Windows.Forms.Label
    Friend WithEvents LblOft3 As System.Windows.Forms.Label
    Friend WithEvents LblOft4 As System.Windows.Forms.Label
    Friend WithEvents LblDebi2 As System.Windows.Forms.Label
    Friend WithEvents LblDebi1 As System.Windows.Forms.Label
    Friend WithEvents LblTakh2 As System.Windows.Forms.Label
    Friend WithEvents LblAb3 As System.Windows.Forms.Label
    Friend WithEvents LblMdlW4 As System.Windows.Forms.Label
    Friend WithEvents LblOft2 As System.Windows.Forms.Label
    Friend WithEvents LblMdlW2 As System.Windows.Forms.Label
    Friend WithEvents LblMdlW1 As System.Windows.Forms.Label
    Friend WithEvents LblAb1 As System.Windows.Forms.Label
    Friend WithEvents LblOft1 As System.Windows.Forms.Label
    Friend WithEvents LblAb2 As System.Windows.Forms.Label
    Friend WithEvents LblMdlW3 As System.Windows.Forms.Label
    Friend WithEvents PicTitrW As System.Windows.Forms.PictureBox
    Friend WithEvents LblRot1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' Plain Dim fields are Private at class level and are not set by the constructor, so Code and
    ''' i start at 0.
    ''' </summary>
    Dim Code As Integer
    ''' <summary>
    ''' The bound 4 is an upper index, so the array has five slots, 0 through 4, each Nothing until
    ''' assigned.
    ''' </summary>
    Dim txtmdl(4) As TextBox
    Dim i As Integer

    ''' <summary>
    ''' InitializeComponent must run here before any control field is used, or those fields stay
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Dispose runs even if disposing the container throws.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects must not be touched; components is Nothing if no component was added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing the same flag on lets the base form release its own resources in the same
            ' mode.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
