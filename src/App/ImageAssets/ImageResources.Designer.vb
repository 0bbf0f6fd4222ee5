Imports EjarPro
Namespace Global.App.ImageAssets

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module ImageResources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property Manager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager(ResourceStrings.StringTable.GetString(182), GetType(ImageResources).Assembly)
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

        Friend ReadOnly Property BitmapResource01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(220), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(226), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(232), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(238), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(244), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(254), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(264), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(284), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(296), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bros() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(308), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(320), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(348), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(376), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(406), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(428), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(444), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(456), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(470), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(484), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(500), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(516), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(522), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(546), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(558), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(580), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(590), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(602), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(612), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(622), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(632), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(654), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(664), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(670), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(680), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(692), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(704), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(724), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(764), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(774), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(794), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(806), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(816), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(822), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(840), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(860), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource46() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(872), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource47() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(886), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(896), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource49() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(920), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(936), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(948), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource52() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(960), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource53() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(976), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource54() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(996), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource55() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1012), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource56() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1018), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource57() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1028), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource58() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1042), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource59() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1060), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource60() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1070), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource61() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1076), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource62() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1100), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource63() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1114), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1124), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource65() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1134), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource66() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1148), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Sms() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1162), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource68() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1172), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource69() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1184), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource70() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1202), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource71() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1214), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource72() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1234), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource73() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1246), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource74() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1260), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1278), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource76() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1300), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource77() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1316), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource78() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1324), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource79() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.GetString(1336), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Lock_30px() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject("Lock_30px", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
