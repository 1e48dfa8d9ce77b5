<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
Friend Class fgaTestInterface
    
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
    Friend Sub New()
        MyBase.New
    End Sub
    
    '<summary>
    '  Returns the cached ResourceManager instance used by this class.
    '</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("PelvaDex.fgaTestInterface", GetType(fgaTestInterface).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property
    
    '<summary>
    '  Overrides the current thread's CurrentUICulture property for all
    '  resource lookups using this strongly typed resource class.
    '</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set
            resourceCulture = value
        End Set
    End Property
    
    Friend Shared ReadOnly Property ColumnHeader1_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("ColumnHeader1.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property ColumnHeader1_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("ColumnHeader1.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property ColumnHeader2_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("ColumnHeader2.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property ColumnHeader2_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("ColumnHeader2.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsButton1_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsButton1.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsButton1_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsButton1.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsButton1_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsButton1.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsButton2_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsButton2.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsButton2_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsButton2.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsButton2_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsButton2.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsButton3_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsButton3.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsButton3_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsButton3.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsButton3_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsButton3.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsButton4_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsButton4.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsButton4_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsButton4.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsButton4_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsButton4.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsButton5_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsButton5.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsButton5_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsButton5.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsButton5_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsButton5.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsLookup1_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsLookup1.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsLookup1_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsLookup1.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsLookup1_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsLookup1.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsLookup2_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsLookup2.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsLookup2_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsLookup2.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsLookup2_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsLookup2.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsLookup3_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsLookup3.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsLookup3_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsLookup3.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsLookup3_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsLookup3.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsLookup4_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsLookup4.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsLookup4_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsLookup4.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsLookup4_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsLookup4.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox1_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox1.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox1_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox1.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox1_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox1.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox10_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox10.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox10_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox10.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox10_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox10.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox11_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox11.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox11_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox11.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox11_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox11.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox12_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox12.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox12_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox12.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox12_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox12.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox13_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox13.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox13_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox13.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox13_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox13.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox14_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox14.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox14_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox14.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox14_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox14.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox15_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox15.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox15_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox15.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox15_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox15.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox16_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox16.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox16_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox16.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox16_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox16.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox17_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox17.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox17_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox17.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox17_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox17.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox18_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox18.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox18_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox18.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox18_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox18.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox19_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox19.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox19_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox19.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox19_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox19.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox2_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox2.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox2_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox2.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox2_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox2.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox20_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox20.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox20_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox20.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox20_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox20.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox21_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox21.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox21_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox21.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox21_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox21.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox22_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox22.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox22_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox22.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox22_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox22.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox23_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox23.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox23_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox23.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox23_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox23.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox24_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox24.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox24_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox24.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox24_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox24.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox25_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox25.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox25_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox25.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox25_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox25.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox26_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox26.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox26_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox26.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox26_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox26.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox27_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox27.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox27_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox27.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox27_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox27.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox28_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox28.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox28_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox28.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox28_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox28.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox29_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox29.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox29_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox29.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox29_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox29.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox3_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox3.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox3_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox3.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox3_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox3.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox30_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox30.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox30_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox30.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox30_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox30.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox31_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox31.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox31_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox31.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox31_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox31.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox32_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox32.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox32_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox32.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox32_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox32.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox33_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox33.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox33_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox33.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox33_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox33.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox34_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox34.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox34_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox34.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox34_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox34.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox35_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox35.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox35_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox35.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox35_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox35.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox36_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox36.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox36_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox36.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox36_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox36.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox37_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox37.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox37_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox37.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox37_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox37.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox38_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox38.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox38_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox38.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox38_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox38.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox39_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox39.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox39_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox39.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox39_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox39.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox4_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox4.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox4_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox4.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox4_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox4.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox5_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox5.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox5_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox5.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox5_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox5.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox6_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox6.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox6_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox6.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox6_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox6.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox7_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox7.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox7_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox7.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox7_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox7.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox8_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox8.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox8_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox8.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox8_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox8.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox9_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox9.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox9_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox9.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property DmsTextBox9_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("DmsTextBox9.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox1_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("GroupBox1.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox1_DrawGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox1.DrawGrid", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox1_GridSize() As Global.System.Drawing.Size
        Get
            Dim obj As Object = ResourceManager.GetObject("GroupBox1.GridSize", resourceCulture)
            If (obj Is Nothing) Then
                Return CType(Nothing,Global.System.Drawing.Size)
            Else
                Return CType(obj,Global.System.Drawing.Size)
            End If
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox1_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox1.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox1_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("GroupBox1.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox1_SnapToGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox1.SnapToGrid", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox2_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("GroupBox2.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox2_DrawGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox2.DrawGrid", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox2_GridSize() As Global.System.Drawing.Size
        Get
            Dim obj As Object = ResourceManager.GetObject("GroupBox2.GridSize", resourceCulture)
            If (obj Is Nothing) Then
                Return CType(Nothing,Global.System.Drawing.Size)
            Else
                Return CType(obj,Global.System.Drawing.Size)
            End If
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox2_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox2.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox2_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("GroupBox2.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox2_SnapToGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox2.SnapToGrid", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox3_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("GroupBox3.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox3_DrawGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox3.DrawGrid", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox3_GridSize() As Global.System.Drawing.Size
        Get
            Dim obj As Object = ResourceManager.GetObject("GroupBox3.GridSize", resourceCulture)
            If (obj Is Nothing) Then
                Return CType(Nothing,Global.System.Drawing.Size)
            Else
                Return CType(obj,Global.System.Drawing.Size)
            End If
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox3_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox3.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox3_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("GroupBox3.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox3_SnapToGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox3.SnapToGrid", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox4_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("GroupBox4.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox4_DrawGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox4.DrawGrid", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox4_GridSize() As Global.System.Drawing.Size
        Get
            Dim obj As Object = ResourceManager.GetObject("GroupBox4.GridSize", resourceCulture)
            If (obj Is Nothing) Then
                Return CType(Nothing,Global.System.Drawing.Size)
            Else
                Return CType(obj,Global.System.Drawing.Size)
            End If
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox4_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox4.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox4_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("GroupBox4.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox4_SnapToGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox4.SnapToGrid", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox5_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("GroupBox5.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox5_DrawGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox5.DrawGrid", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox5_GridSize() As Global.System.Drawing.Size
        Get
            Dim obj As Object = ResourceManager.GetObject("GroupBox5.GridSize", resourceCulture)
            If (obj Is Nothing) Then
                Return CType(Nothing,Global.System.Drawing.Size)
            Else
                Return CType(obj,Global.System.Drawing.Size)
            End If
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox5_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox5.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox5_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("GroupBox5.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox5_SnapToGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox5.SnapToGrid", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox6_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("GroupBox6.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox6_DrawGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox6.DrawGrid", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox6_GridSize() As Global.System.Drawing.Size
        Get
            Dim obj As Object = ResourceManager.GetObject("GroupBox6.GridSize", resourceCulture)
            If (obj Is Nothing) Then
                Return CType(Nothing,Global.System.Drawing.Size)
            Else
                Return CType(obj,Global.System.Drawing.Size)
            End If
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox6_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox6.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox6_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("GroupBox6.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox6_SnapToGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox6.SnapToGrid", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox7_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("GroupBox7.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox7_DrawGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox7.DrawGrid", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox7_GridSize() As Global.System.Drawing.Size
        Get
            Dim obj As Object = ResourceManager.GetObject("GroupBox7.GridSize", resourceCulture)
            If (obj Is Nothing) Then
                Return CType(Nothing,Global.System.Drawing.Size)
            Else
                Return CType(obj,Global.System.Drawing.Size)
            End If
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox7_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox7.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox7_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("GroupBox7.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox7_SnapToGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox7.SnapToGrid", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox8_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("GroupBox8.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox8_DrawGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox8.DrawGrid", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox8_GridSize() As Global.System.Drawing.Size
        Get
            Dim obj As Object = ResourceManager.GetObject("GroupBox8.GridSize", resourceCulture)
            If (obj Is Nothing) Then
                Return CType(Nothing,Global.System.Drawing.Size)
            Else
                Return CType(obj,Global.System.Drawing.Size)
            End If
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox8_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox8.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox8_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("GroupBox8.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox8_SnapToGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox8.SnapToGrid", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox9_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("GroupBox9.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox9_DrawGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox9.DrawGrid", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox9_GridSize() As Global.System.Drawing.Size
        Get
            Dim obj As Object = ResourceManager.GetObject("GroupBox9.GridSize", resourceCulture)
            If (obj Is Nothing) Then
                Return CType(Nothing,Global.System.Drawing.Size)
            Else
                Return CType(obj,Global.System.Drawing.Size)
            End If
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox9_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox9.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox9_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("GroupBox9.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GroupBox9_SnapToGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("GroupBox9.SnapToGrid", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property imgIcons_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("imgIcons.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property imgIcons_ImageStream() As Global.System.Windows.Forms.ImageListStreamer
        Get
            Return CType(ResourceManager.GetObject("imgIcons.ImageStream", resourceCulture),Global.System.Windows.Forms.ImageListStreamer)
        End Get
    End Property
    
    Friend Shared ReadOnly Property imgIcons_Location() As Global.System.Drawing.Point
        Get
            Dim obj As Object = ResourceManager.GetObject("imgIcons.Location", resourceCulture)
            If (obj Is Nothing) Then
                Return CType(Nothing,Global.System.Drawing.Point)
            Else
                Return CType(obj,Global.System.Drawing.Point)
            End If
        End Get
    End Property
    
    Friend Shared ReadOnly Property imgIcons_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("imgIcons.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label1_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label1.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label1_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label1.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label1_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label1.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label10_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label10.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label10_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label10.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label10_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label10.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label11_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label11.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label11_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label11.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label11_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label11.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label12_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label12.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label12_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label12.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label12_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label12.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label13_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label13.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label13_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label13.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label13_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label13.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label14_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label14.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label14_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label14.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label14_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label14.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label15_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label15.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label15_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label15.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label15_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label15.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label16_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label16.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label16_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label16.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label16_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label16.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label17_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label17.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label17_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label17.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label17_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label17.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label18_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label18.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label18_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label18.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label18_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label18.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label19_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label19.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label19_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label19.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label19_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label19.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label2_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label2.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label2_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label2.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label2_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label2.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label20_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label20.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label20_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label20.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label20_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label20.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label21_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label21.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label21_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label21.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label21_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label21.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label22_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label22.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label22_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label22.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label22_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label22.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label23_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label23.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label23_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label23.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label23_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label23.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label24_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label24.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label24_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label24.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label24_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label24.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label25_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label25.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label25_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label25.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label25_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label25.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label26_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label26.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label26_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label26.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label26_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label26.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label27_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label27.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label27_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label27.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label27_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label27.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label28_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label28.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label28_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label28.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label28_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label28.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label29_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label29.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label29_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label29.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label29_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label29.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label3_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label3.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label3_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label3.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label3_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label3.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label30_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label30.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label30_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label30.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label30_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label30.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label31_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label31.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label31_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label31.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label31_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label31.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label32_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label32.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label32_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label32.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label32_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label32.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label33_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label33.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label33_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label33.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label33_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label33.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label34_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label34.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label34_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label34.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label34_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label34.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label35_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label35.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label35_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label35.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label35_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label35.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label36_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label36.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label36_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label36.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label36_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label36.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label37_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label37.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label37_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label37.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label37_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label37.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label38_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label38.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label38_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label38.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label38_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label38.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label39_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label39.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label39_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label39.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label39_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label39.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label4_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label4.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label4_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label4.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label4_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label4.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label40_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label40.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label40_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label40.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label40_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label40.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label41_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label41.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label41_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label41.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label41_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label41.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label42_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label42.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label42_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label42.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label42_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label42.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label43_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label43.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label43_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label43.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label43_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label43.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label5_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label5.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label5_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label5.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label5_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label5.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label6_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label6.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label6_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label6.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label6_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label6.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label7_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label7.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label7_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label7.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label7_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label7.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label8_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label8.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label8_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label8.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label8_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label8.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label9_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label9.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label9_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("Label9.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Label9_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("Label9.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property lvwOpts_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("lvwOpts.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property lvwOpts_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("lvwOpts.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property lvwOpts_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("lvwOpts.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property StatusBar1_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("StatusBar1.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property StatusBar1_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("StatusBar1.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property StatusBar1_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("StatusBar1.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TabControl1_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("TabControl1.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TabControl1_DrawGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("TabControl1.DrawGrid", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TabControl1_GridSize() As Global.System.Drawing.Size
        Get
            Dim obj As Object = ResourceManager.GetObject("TabControl1.GridSize", resourceCulture)
            If (obj Is Nothing) Then
                Return CType(Nothing,Global.System.Drawing.Size)
            Else
                Return CType(obj,Global.System.Drawing.Size)
            End If
        End Get
    End Property
    
    Friend Shared ReadOnly Property TabControl1_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("TabControl1.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TabControl1_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("TabControl1.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TabControl1_SnapToGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("TabControl1.SnapToGrid", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TabPage1_DefaultModifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("TabPage1.DefaultModifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TabPage1_DrawGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("TabPage1.DrawGrid", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TabPage1_GridSize() As Global.System.Drawing.Size
        Get
            Dim obj As Object = ResourceManager.GetObject("TabPage1.GridSize", resourceCulture)
            If (obj Is Nothing) Then
                Return CType(Nothing,Global.System.Drawing.Size)
            Else
                Return CType(obj,Global.System.Drawing.Size)
            End If
        End Get
    End Property
    
    Friend Shared ReadOnly Property TabPage1_Locked() As Boolean
        Get
            Return CType(ResourceManager.GetObject("TabPage1.Locked", resourceCulture),Boolean)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TabPage1_Modifiers() As Global.System.CodeDom.MemberAttributes
        Get
            Return CType(ResourceManager.GetObject("TabPage1.Modifiers", resourceCulture),Global.System.CodeDom.MemberAttributes)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TabPage1_SnapToGrid() As Boolean
        Get
            Return CType(ResourceManager.GetObject("TabPage1.SnapToGrid", resourceCulture),Boolean)
        End Get
    End Property
End Class
