Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  一個用於查詢當地語系化字串等的強型別資源類別
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  傳回這個類別使用的快取的 ResourceManager 執行個體。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("like_LINE_Theme.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  覆寫目前執行緒的 CurrentUICulture 內容，對象是所有
        '''  使用這個強型別資源類別的資源查閱。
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

        Friend ReadOnly Property _2013_07_19_09_53_27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2013-07-19_09-53-27", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2013_07_19_09_53_271() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2013-07-19_09-53-271", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2013_07_19_09_53_38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2013-07-19_09-53-38", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2013_07_19_09_53_381() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2013-07-19_09-53-381", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2013_07_19_09_53_382() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2013-07-19_09-53-382", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2013_07_19_09_53_44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2013-07-19_09-53-44", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2013_07_19_09_53_49() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2013-07-19_09-53-49", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2013_07_19_09_53_59() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2013-07-19_09-53-59", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2013_07_19_09_54_02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2013-07-19_09-54-02", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2013_07_19_09_54_13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2013-07-19_09-54-13", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2013_07_22_23_54_03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2013-07-22_23-54-03", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2013_07_22_23_58_51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2013-07-22_23-58-51", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2013_07_26_08_23_33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2013-07-26_08-23-33", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2013_07_26_08_23_331() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("2013-07-26_08-23-331", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property add_friends() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("add_friends", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property add_friends1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("add_friends1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BG_END() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BG_END", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BG_END1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BG_END1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BG_END2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BG_END2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Blue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Blue", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property etc() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("etc", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property friend_OFF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("friend_OFF", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property friend_OFF1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("friend_OFF1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property friend_OFF2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("friend_OFF2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Gmail() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Gmail", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Green() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Green", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property install() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("install", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LOGO() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LOGO", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LOGO201306() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LOGO201306", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property main() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("main", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property main1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("main1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OK() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OK", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property password() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("password", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property password1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("password1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pink() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pink", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Purple() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Purple", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Sponsor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sponsor", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property talk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("talk", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property talk_ago() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("talk_ago", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property talk_ago1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("talk_ago1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property talk_ago2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("talk_ago2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property talk_End() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("talk_End", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property talk_End1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("talk_End1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property talk_top() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("talk_top", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property talk_top1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("talk_top1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property talk1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("talk1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property timeline() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("timeline", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property timeline1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("timeline1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property timeline2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("timeline2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property timeline3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("timeline3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wait() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("wait", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Yellow() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Yellow", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ZIP1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZIP1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ZIP2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZIP2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ZIP3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZIP3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ZIP4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZIP4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
