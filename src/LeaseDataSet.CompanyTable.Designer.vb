Option Strict Off
Option Explicit On

Partial Public Class LeaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CompanyDataTable
        Inherits Global.System.Data.TypedTableBase(Of CompanyRow)
        
        Private _columnSlot01 As Global.System.Data.DataColumn
        
        Private _branchIdColumn As Global.System.Data.DataColumn
        
        Private _columnSlot03 As Global.System.Data.DataColumn
        
        Private _columnSlot04 As Global.System.Data.DataColumn
        
        Private _adressAColumn As Global.System.Data.DataColumn
        
        Private _adressEColumn As Global.System.Data.DataColumn
        
        Private _columnSlot07 As Global.System.Data.DataColumn
        
        Private _columnSlot08 As Global.System.Data.DataColumn
        
        Private _columnSlot09 As Global.System.Data.DataColumn
        
        Private columnDirectorate_Ar As Global.System.Data.DataColumn
        
        Private _columnSlot11 As Global.System.Data.DataColumn
        
        Private _columnSlot12 As Global.System.Data.DataColumn
        
        Private _columnSlot13 As Global.System.Data.DataColumn
        
        Private _columnSlot14 As Global.System.Data.DataColumn
        
        Private _columnSlot15 As Global.System.Data.DataColumn
        
        Private _columnSlot16 As Global.System.Data.DataColumn
        
        Private _columnSlot17 As Global.System.Data.DataColumn
        
        Private columnLogo_Name As Global.System.Data.DataColumn
        
        Private _columnSlot19 As Global.System.Data.DataColumn
        
        Private _columnSlot20 As Global.System.Data.DataColumn
        
        Private _columnSlot21 As Global.System.Data.DataColumn
        
        Private _columnSlot22 As Global.System.Data.DataColumn
        
        Private _columnSlot23 As Global.System.Data.DataColumn
        
        Private _columnSlot24 As Global.System.Data.DataColumn
        
        Private _columnSlot25 As Global.System.Data.DataColumn
        
        Private _columnSlot26 As Global.System.Data.DataColumn
        
        Private _columnSlot27 As Global.System.Data.DataColumn
        
        Private columnShow_OwnerDetailNational As Global.System.Data.DataColumn
        
        Private _columnSlot29 As Global.System.Data.DataColumn
        
        Private _columnSlot30 As Global.System.Data.DataColumn
        
        Private _columnSlot31 As Global.System.Data.DataColumn
        
        Private _columnSlot32 As Global.System.Data.DataColumn
        
        Private _columnSlot33 As Global.System.Data.DataColumn
        
        Private _columnSlot34 As Global.System.Data.DataColumn
        
        Private _columnSlot35 As Global.System.Data.DataColumn
        
        Private _columnSlot36 As Global.System.Data.DataColumn
        
        Private _columnSlot37 As Global.System.Data.DataColumn
        
        Private columnShow_Directorate_Ar As Global.System.Data.DataColumn
        
        Private _columnSlot39 As Global.System.Data.DataColumn
        
        Private _columnSlot40 As Global.System.Data.DataColumn
        
        Private _columnSlot41 As Global.System.Data.DataColumn
        
        Private columnShow_Email As Global.System.Data.DataColumn
        
        Private _columnSlot43 As Global.System.Data.DataColumn
        
        Private columnShow_Sign_Img As Global.System.Data.DataColumn
        
        Private _columnSlot45 As Global.System.Data.DataColumn
        
        Private _columnSlot46 As Global.System.Data.DataColumn
        
        Private _columnSlot47 As Global.System.Data.DataColumn
        
        Private _columnSlot48 As Global.System.Data.DataColumn
        
        Private _columnSlot49 As Global.System.Data.DataColumn
        
        Private _columnSlot50 As Global.System.Data.DataColumn
        
        Private Columnaqal As Global.System.Data.DataColumn
        
        Private _columnSlot52 As Global.System.Data.DataColumn
        
        Private columnShow_Municipal_Expiry As Global.System.Data.DataColumn
        
        Private columnShow_Commercial_Acive As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.StringTable.GetString(12858)
            Me.BeginInit
            Me.InitializeCompanyColumns
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public Event CompanyRowChanging As CompanyRowChangeEventHandler
        
        Public Event CompanyRowChanged As CompanyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As CompanyRow
            Return CType(Me.Rows.Find(New Object() {ID}),CompanyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim t As CompanyDataTable = CType(MyBase.Clone,CompanyDataTable)
            t.InitVars
            Return t
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CompanyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars
            Me._columnSlot01 = MyBase.Columns(ResourceStrings.StringTable.GetString(1856))
            Me._branchIdColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(18620))
            Me._columnSlot03 = MyBase.Columns(ResourceStrings.StringTable.GetString(18640))
            Me._columnSlot04 = MyBase.Columns(ResourceStrings.StringTable.GetString(18658))
            Me._adressAColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(18676))
            Me._adressEColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(18694))
            Me._columnSlot07 = MyBase.Columns(ResourceStrings.StringTable.GetString(18712))
            Me._columnSlot08 = MyBase.Columns(ResourceStrings.StringTable.GetString(18724))
            Me._columnSlot09 = MyBase.Columns(ResourceStrings.StringTable.GetString(18736))
            Me.columnDirectorate_Ar = MyBase.Columns(ResourceStrings.StringTable.GetString(18746))
            Me._columnSlot11 = MyBase.Columns(ResourceStrings.StringTable.GetString(18758))
            Me._columnSlot12 = MyBase.Columns(ResourceStrings.StringTable.GetString(18768))
            Me._columnSlot13 = MyBase.Columns(ResourceStrings.StringTable.GetString(18778))
            Me._columnSlot14 = MyBase.Columns(ResourceStrings.StringTable.GetString(18790))
            Me._columnSlot15 = MyBase.Columns(ResourceStrings.StringTable.GetString(18802))
            Me._columnSlot16 = MyBase.Columns(ResourceStrings.StringTable.GetString(18816))
            Me._columnSlot17 = MyBase.Columns(ResourceStrings.StringTable.GetString(18828))
            Me.columnLogo_Name = MyBase.Columns(ResourceStrings.StringTable.GetString(18840))
            Me._columnSlot19 = MyBase.Columns(ResourceStrings.StringTable.GetString(18854))
            Me._columnSlot20 = MyBase.Columns(ResourceStrings.StringTable.GetString(18868))
            Me._columnSlot21 = MyBase.Columns(ResourceStrings.StringTable.GetString(147272))
            Me._columnSlot22 = MyBase.Columns(ResourceStrings.StringTable.GetString(125920))
            Me._columnSlot23 = MyBase.Columns(ResourceStrings.StringTable.GetString(13364))
            Me._columnSlot24 = MyBase.Columns(ResourceStrings.StringTable.GetString(18886))
            Me._columnSlot25 = MyBase.Columns(ResourceStrings.StringTable.GetString(18898))
            Me._columnSlot26 = MyBase.Columns(ResourceStrings.StringTable.GetString(18912))
            Me._columnSlot27 = MyBase.Columns(ResourceStrings.StringTable.GetString(18926))
            Me.columnShow_OwnerDetailNational = MyBase.Columns(ResourceStrings.StringTable.GetString(18940))
            Me._columnSlot29 = MyBase.Columns(ResourceStrings.StringTable.GetString(18954))
            Me._columnSlot30 = MyBase.Columns(ResourceStrings.StringTable.GetString(18968))
            Me._columnSlot31 = MyBase.Columns(ResourceStrings.StringTable.GetString(18982))
            Me._columnSlot32 = MyBase.Columns(ResourceStrings.StringTable.GetString(18996))
            Me._columnSlot33 = MyBase.Columns(ResourceStrings.StringTable.GetString(19010))
            Me._columnSlot34 = MyBase.Columns(ResourceStrings.StringTable.GetString(19024))
            Me._columnSlot35 = MyBase.Columns(ResourceStrings.StringTable.GetString(19040))
            Me._columnSlot36 = MyBase.Columns(ResourceStrings.StringTable.GetString(19056))
            Me._columnSlot37 = MyBase.Columns(ResourceStrings.StringTable.GetString(19072))
            Me.columnShow_Directorate_Ar = MyBase.Columns(ResourceStrings.StringTable.GetString(19088))
            Me._columnSlot39 = MyBase.Columns(ResourceStrings.StringTable.GetString(19104))
            Me._columnSlot40 = MyBase.Columns(ResourceStrings.StringTable.GetString(19120))
            Me._columnSlot41 = MyBase.Columns(ResourceStrings.StringTable.GetString(19136))
            Me.columnShow_Email = MyBase.Columns(ResourceStrings.StringTable.GetString(19152))
            Me._columnSlot43 = MyBase.Columns(ResourceStrings.StringTable.GetString(19168))
            Me.columnShow_Sign_Img = MyBase.Columns(ResourceStrings.StringTable.GetString(19184))
            Me._columnSlot45 = MyBase.Columns(ResourceStrings.StringTable.GetString(19200))
            Me._columnSlot46 = MyBase.Columns(ResourceStrings.StringTable.GetString(19216))
            Me._columnSlot47 = MyBase.Columns(ResourceStrings.StringTable.GetString(19232))
            Me._columnSlot48 = MyBase.Columns(ResourceStrings.StringTable.GetString(19248))
            Me._columnSlot49 = MyBase.Columns(ResourceStrings.StringTable.GetString(19264))
            Me._columnSlot50 = MyBase.Columns(ResourceStrings.StringTable.GetString(19280))
            Me.Columnaqal = MyBase.Columns(ResourceStrings.StringTable.GetString(19296))
            Me._columnSlot52 = MyBase.Columns(ResourceStrings.StringTable.GetString(19312))
            Me.columnShow_Municipal_Expiry = MyBase.Columns(ResourceStrings.StringTable.GetString(19328))
            Me.columnShow_Commercial_Acive = MyBase.Columns(ResourceStrings.StringTable.GetString(19344))
        End Sub
        
    End Class
    
End Class
