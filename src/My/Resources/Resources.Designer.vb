Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("SpeakingClock.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _01() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_01", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _02() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_02", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _03() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_03", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _04() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_04", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _05() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_05", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _06() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_06", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _07() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_07", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _08() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_08", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _09() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_09", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _10() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_10", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _11() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_11", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _12() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_12", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _13() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_13", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _14() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_14", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _15() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_15", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _16() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_16", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _17() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_17", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _18() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_18", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _19() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_19", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _20() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_20", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _21() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_21", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _22() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_22", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _23() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_23", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _24() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_24", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _25() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_25", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _26() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_26", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _27() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_27", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _28() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_28", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _29() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_29", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _30() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_30", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _31() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_31", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _32() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_32", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _33() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_33", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _34() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_34", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _35() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_35", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _36() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_36", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _37() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_37", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _38() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_38", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _39() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_39", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _40() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_40", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _41() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_41", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _42() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_42", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _43() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_43", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _44() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_44", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _45() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_45", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _46() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_46", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _47() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_47", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _48() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_48", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _49() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_49", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _50() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_50", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _51() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_51", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _52() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_52", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _53() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_53", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _54() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_54", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _55() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_55", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _56() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_56", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _57() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_57", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _58() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_58", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _59() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_59", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property and_10_seconds() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("and_10_seconds", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property and_20_seconds() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("and_20_seconds", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property and_30_seconds() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("and_30_seconds", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property and_40_seconds() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("and_40_seconds", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property and_50_seconds() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("and_50_seconds", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property At_the_third_stroke() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("At_the_third_stroke", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property It_will_be_1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("It_will_be_1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property It_will_be_10() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("It_will_be_10", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property It_will_be_11() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("It_will_be_11", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property It_will_be_12() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("It_will_be_12", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property It_will_be_2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("It_will_be_2", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property It_will_be_3() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("It_will_be_3", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property It_will_be_4() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("It_will_be_4", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property It_will_be_5() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("It_will_be_5", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property It_will_be_6() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("It_will_be_6", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property It_will_be_7() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("It_will_be_7", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property It_will_be_8() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("It_will_be_8", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property It_will_be_9() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("It_will_be_9", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property Oclock() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Oclock", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property One_pip() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("One_pip", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pat_simmons() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pat_simmons", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property Precisely() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Precisely", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property Two_pips() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Two_pips", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
