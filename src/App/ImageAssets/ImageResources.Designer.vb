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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager(ResourceStrings.StringTable.kdZO4PlS5Wc(182), GetType(ImageResources).Assembly)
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
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(220), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(226), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(232), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(238), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(244), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(254), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(264), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(284), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(296), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bros() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(308), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(320), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(348), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(376), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(406), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(428), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(444), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource17() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(456), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource18() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(470), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource19() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(484), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(500), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(516), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(522), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource23() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(546), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(558), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource25() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(580), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource26() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(590), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource27() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(602), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource28() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(612), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource29() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(622), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource30() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(632), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(654), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(664), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource33() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(670), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource34() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(680), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(692), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(704), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource37() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(724), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource38() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(764), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(774), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(794), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource41() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(806), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource42() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(816), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(822), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource44() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(840), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Logo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(860), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource46() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(872), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource47() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(886), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(896), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource49() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(920), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(936), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource51() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(948), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource52() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(960), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource53() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(976), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource54() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(996), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource55() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1012), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource56() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1018), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource57() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1028), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource58() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1042), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource59() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1060), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource60() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1070), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource61() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1076), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource62() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1100), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource63() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1114), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1124), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource65() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1134), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource66() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1148), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Sms() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1162), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource68() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1172), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource69() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1184), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource70() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1202), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource71() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1214), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource72() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1234), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource73() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1246), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource74() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1260), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource75() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1278), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource76() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1300), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource77() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1316), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource78() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1324), resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BitmapResource79() As System.Drawing.Bitmap
            Get
                Dim obj As Object = Manager.GetObject(ResourceStrings.StringTable.kdZO4PlS5Wc(1336), resourceCulture)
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
