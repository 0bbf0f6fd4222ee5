Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("EjarPro.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property FontEjarOne() As String
            Get
                Return ResourceManager.GetString("FontEjarOne", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property DimashqFontName1478() As String
            Get
                Return ResourceManager.GetString("DimashqFontName1478", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TahomaFontName46152() As String
            Get
                Return ResourceManager.GetString("TahomaFontName46152", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TahomaFontName91566() As String
            Get
                Return ResourceManager.GetString("TahomaFontName91566", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TahomaFontName1676() As String
            Get
                Return ResourceManager.GetString("TahomaFontName1676", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Print_Data() As String
            Get
                Return ResourceManager.GetString("Print_Data", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Wr_Confrm_Send() As String
            Get
                Return ResourceManager.GetString("Wr_Confrm_Send", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Sp_Web() As String
            Get
                Return ResourceManager.GetString("Sp_Web", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Sp_Email() As String
            Get
                Return ResourceManager.GetString("Sp_Email", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Scc_Comp_DB() As String
            Get
                Return ResourceManager.GetString("Scc_Comp_DB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Err_Exist_DB() As String
            Get
                Return ResourceManager.GetString("Err_Exist_DB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Err_Def_DB() As String
            Get
                Return ResourceManager.GetString("Err_Def_DB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Err_Comp_DB() As String
            Get
                Return ResourceManager.GetString("Err_Comp_DB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Q_Temp_Table() As String
            Get
                Return ResourceManager.GetString("Q_Temp_Table", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property AYFXAYAEQRAYFAYFAYFAYFJXX() As String
            Get
                Return ResourceManager.GetString("AYFXAYAEQRAYFAYFAYFAYFJXX", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SGMGNGMTFGMNTFFNAZMBGSNJ() As String
            Get
                Return ResourceManager.GetString("SGMGNGMTFGMNTFFNAZMBGSNJ", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
