Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("BullseyeController.Resources", GetType(Resources).Assembly)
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
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property _11_horn() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("_11_horn", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property B37TargetEdge() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B37TargetEdge", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property B37TargetFace() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B37TargetFace", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property B37TargetFace1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B37TargetFace1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property B37TargetFace2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B37TargetFace2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property B37TargetFace3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B37TargetFace3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property B37TargetFace4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B37TargetFace4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property B37TargetFace5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("B37TargetFace5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GreenBall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GreenBall", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GreenBall1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GreenBall1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GreyBall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GreyBall", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GreyBall1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GreyBall1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
        '''</summary>
        Friend ReadOnly Property NRACompShooting() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("NRACompShooting", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_10in10minutes() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_10in10minutes", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_10in5minutes() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_10in5minutes", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_5MinutePrep() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_5MinutePrep", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_5roundsLoad() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_5roundsLoad", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_additionalalibis() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_additionalalibis", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_AlibiAccepted() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_AlibiAccepted", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_AlibiAfterNextString() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_AlibiAfterNextString", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_AlibiDenied() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_AlibiDenied", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_AreAlibis() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_AreAlibis", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_AtLeastOneAlibi() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_AtLeastOneAlibi", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_CeaseFire() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_CeaseFire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_CommandsForAlibi() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_CommandsForAlibi", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_CommandsForAll() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_CommandsForAll", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_commencefire() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_commencefire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_DoneEarly() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_DoneEarly", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_DoubleHorn() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_DoubleHorn", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_DoubleHorn2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_DoubleHorn2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_FirstSlowLoad() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_FirstSlowLoad", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_FirstStringRapidFire() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_FirstStringRapidFire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_FirstStringTimedFire() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_FirstStringTimedFire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_FirstStringTimedFire_b() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_FirstStringTimedFire_b", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_FourthStringRapidFire() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_FourthStringRapidFire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_FourthStringTimedFire() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_FourthStringTimedFire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_150SlowFirst() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_150SlowFirst", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_150SlowFourth() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_150SlowFourth", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_150SlowSecond() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_150SlowSecond", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_150SlowSighter() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_150SlowSighter", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_150SlowThird() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_150SlowThird", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_4secondRapidFire() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_4secondRapidFire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_6secondRapidFire() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_6secondRapidFire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_8secondRapidFire() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_8secondRapidFire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_attention() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_attention", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_load() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_load", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_PrecisionFifth() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_PrecisionFifth", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_PrecisionFirst() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_PrecisionFirst", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_PrecisionFourth() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_PrecisionFourth", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_PrecisionSecond() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_PrecisionSecond", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_PrecisionSighter() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_PrecisionSighter", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_PrecisionSixth() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_PrecisionSixth", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_PrecisionThird() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_PrecisionThird", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_PreparationStart() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_PreparationStart", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_PrepEnded() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_PrepEnded", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_RapidFifth() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_RapidFifth", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_RapidFirst() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_RapidFirst", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_RapidFourth() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_RapidFourth", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_RapidSecond() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_RapidSecond", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_RapidSighter() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_RapidSighter", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_RapidSixth() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_RapidSixth", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_RapidThird() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_RapidThird", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_stop() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_stop", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl_unload() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl_unload", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl3minPrep() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl3minPrep", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Intl5minPrep() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Intl5minPrep", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_IntRapidFire() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_IntRapidFire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_IRF4Alibi() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_IRF4Alibi", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_IRF4String1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_IRF4String1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_IRF4String2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_IRF4String2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_IRF6Alibi() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_IRF6Alibi", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_IRF6String1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_IRF6String1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_IRF6String2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_IRF6String2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_IRF8Alibi() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_IRF8Alibi", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_IRF8Ssighter() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_IRF8Ssighter", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_IRF8String1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_IRF8String1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_IRF8String2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_IRF8String2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_IsAlibi() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_IsAlibi", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_IsLineReady() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_IsLineReady", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_LineIsReady() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_LineIsReady", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_LineNotReady() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_LineNotReady", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Load() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Load", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_LoadCommandGiven() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_LoadCommandGiven", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_MakeSafe() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_MakeSafe", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_modifiedslow() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_modifiedslow", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_NextSlowFire() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_NextSlowFire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_NMCModifiedSlowFire() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_NMCModifiedSlowFire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_NMCRapidFire() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_NMCRapidFire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_NMCSlow5x5() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_NMCSlow5x5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_NMCSlowFire() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_NMCSlowFire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_NMCTimedFire() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_NMCTimedFire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_NoAlibis() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_NoAlibis", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_P100SlowFireOne() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_P100SlowFireOne", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_PrepOver() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_PrepOver", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_RapidAlibi() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_RapidAlibi", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_RapidFireMatch() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_RapidFireMatch", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_ReadyOnFiringLine() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_ReadyOnFiringLine", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_ReadyOnLeft() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_ReadyOnLeft", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_ReadyOnRight() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_ReadyOnRight", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_ResumingCommands() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_ResumingCommands", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_SecondSlowLoad() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_SecondSlowLoad", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_SecondStringRapidFire() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_SecondStringRapidFire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_SecondStringTimedFire() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_SecondStringTimedFire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_SecondTargetRapidFire() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_SecondTargetRapidFire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_SecondTimedFireTarget() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_SecondTimedFireTarget", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Slow2nd5x5() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Slow2nd5x5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Slow3rd5x5() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Slow3rd5x5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Slow3rd5x5Load() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Slow3rd5x5Load", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Slow4th5x5() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Slow4th5x5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_Slow4th5x5Load() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_Slow4th5x5Load", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_SlowFire5x5() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_SlowFire5x5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_SlowFireMatch() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_SlowFireMatch", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_StartPrep() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_StartPrep", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_ThirdStringRapidFire() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_ThirdStringRapidFire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_ThirdStringTimedFire() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_ThirdStringTimedFire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_TimedFireAlibi() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_TimedFireAlibi", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_TimedFireMatch() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_TimedFireMatch", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_TwoStringsTimedFire() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_TwoStringsTimedFire", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property raw_ZombieReady() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("raw_ZombieReady", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RedBall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RedBall", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RedBall1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RedBall1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RedBall2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RedBall2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to System.IO.MemoryStream.
        '''</summary>
        Friend ReadOnly Property Scream() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Scream", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property YellowBall() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("YellowBall", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property YellowBall1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("YellowBall1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
