Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Cyrerio.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property _029_printer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("029-printer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _120() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("120", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _1530() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1530", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _1540() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("1540", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _2550() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2550", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("31", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("33", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("35", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _3540() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("3540", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _3550() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("3550", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _413() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("413", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("42", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _423() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("423", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("43", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _5050() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("5050", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("51", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _511() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("511", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _52() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("52", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _53() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("53", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _530() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("530", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _535() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("535", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _54() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("54", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _540() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("540", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _541() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("541", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _5E() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("5E", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _6050() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("6050", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _61() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("61", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _62() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("62", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _62E() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("62E", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _63() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("63", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _641() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("641", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _7050() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("7050", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property _90() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("90", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Abi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Abi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property About() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("About", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CYRERIO_0007() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CYRERIO_0007", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CYRERIO_1031() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CYRERIO_1031", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property bastani() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bastani", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property bastaniE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bastaniE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property C41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property C42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C42", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property C44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C44", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property C51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C51", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property C52() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C52", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property C53() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C53", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property C531() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C531", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property C54() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C54", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property C541() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C541", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property C56() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C56", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property C58() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("C58", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Cond() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cond", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Cond1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cond1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Cond2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cond2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Cond3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cond3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CondC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CondC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CondC1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CondC1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CondCE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CondCE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CondE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CondE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property CondW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CondW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property DSCN45532() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DSCN45532", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Evap() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Evap", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Evap1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Evap1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Evap2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Evap2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property EvapC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EvapC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property EvapCE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EvapCE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property EvapE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EvapE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gusht() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gusht", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property gushtE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("gushtE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property H41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H41", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property H42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H42", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property H44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H44", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property H51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H51", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property H52() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H52", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property H53() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H53", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property H54() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H54", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property H56() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H56", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property H58() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("H58", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCA1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCA1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCA2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCA2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCA3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCA3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCA4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCA4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCA5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCA5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCAE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCAE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCE1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCE1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCE2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCE2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCE3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCE3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCE4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCE4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCEE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCEE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCF", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCF1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCF1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCF2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCF2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCF3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCF3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCF4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCF4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCF5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCF5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCFE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCFE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCH() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCH", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCH1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCH1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCH2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCH2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCHE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCHE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCS1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCS1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCSE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCSE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCSH() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCSH", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCSH1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCSH1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCT1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCT1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCT2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCT2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCT3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCT3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCT4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCT4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCT5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCT5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCT6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCT6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCT7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCT7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCT8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCT8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCTE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCTE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCW() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCW", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCW1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCW1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCW2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCW2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCWE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCWE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCWE1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCWE1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HCWE2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HCWE2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property header() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("header", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property labaniat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("labaniat", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property labaniatE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("labaniatE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property logo2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property logo21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property mive() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mive", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property miveE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("miveE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property P1EN() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("P1EN", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property P1FA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("P1FA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property PicInfEvap() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PicInfEvap", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pish() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pish", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property pishE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pishE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T2D2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T2D2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T2D21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T2D21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T2E2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T2E2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T2E21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T2E21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T330() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T330", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T3301() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T3301", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T3C2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T3C2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T3C21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T3C21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T3E2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T3E2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T3E21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T3E21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T4E2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T4E2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T4E21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T4E21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T536() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T536", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property T546() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("T546", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Titr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Titr", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Titr1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Titr1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Titr2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Titr2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property TitrCond() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TitrCond", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property TitrCond1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TitrCond1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property TitrEvap() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TitrEvap", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property TitrInfCond() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TitrInfCond", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property TitrInfEvap() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TitrInfEvap", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property TitrWCond() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TitrWCond", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property tunel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tunel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property tunelE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tunelE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WCond() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WCond", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WCond1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WCond1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WCondE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WCondE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property WCondE1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("WCondE1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
