Partial Public Class LeaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CompanyDataTable
        Inherits Global.System.Data.TypedTableBase(Of CompanyRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitializeCompanyColumns()
            Me._columnSlot01 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(1856), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot01)
            Me._branchIdColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18620), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._branchIdColumn)
            Me._columnSlot03 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18640), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot03)
            Me._columnSlot04 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18658), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot04)
            Me._adressAColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18676), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._adressAColumn)
            Me._adressEColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18694), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._adressEColumn)
            Me._columnSlot07 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18712), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot07)
            Me._columnSlot08 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18724), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot08)
            Me._columnSlot09 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18736), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot09)
            Me.columnDirectorate_Ar = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18746), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirectorate_Ar)
            Me._columnSlot11 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18758), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot11)
            Me._columnSlot12 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18768), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot12)
            Me._columnSlot13 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18778), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot13)
            Me._columnSlot14 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18790), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot14)
            Me._columnSlot15 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18802), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot15)
            Me._columnSlot16 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18816), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot16)
            Me._columnSlot17 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18828), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot17)
            Me.columnLogo_Name = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18840), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo_Name)
            Me._columnSlot19 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18854), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot19)
            Me._columnSlot20 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18868), Global.System.Type.GetTypeFromHandle(Global.App.MetadataHandles.MetadataHandleResolver.TypeHandleFromToken(16777485)), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot20)
            Me._columnSlot21 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(147272), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot21)
            Me._columnSlot22 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(125920), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot22)
            Me._columnSlot23 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13364), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot23)
            Me._columnSlot24 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18886), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot24)
            Me._columnSlot25 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18898), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot25)
            Me._columnSlot26 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18912), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot26)
            Me._columnSlot27 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18926), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot27)
            Me.columnShow_OwnerDetailNational = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18940), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShow_OwnerDetailNational)
            Me._columnSlot29 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18954), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot29)
            Me._columnSlot30 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18968), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot30)
            Me._columnSlot31 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18982), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot31)
            Me._columnSlot32 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18996), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot32)
            Me._columnSlot33 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19010), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot33)
            Me._columnSlot34 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19024), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot34)
            Me._columnSlot35 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19040), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot35)
            Me._columnSlot36 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19056), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot36)
            Me._columnSlot37 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19072), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot37)
            Me.columnShow_Directorate_Ar = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19088), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShow_Directorate_Ar)
            Me._columnSlot39 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19104), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot39)
            Me._columnSlot40 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19120), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot40)
            Me._columnSlot41 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19136), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot41)
            Me.columnShow_Email = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19152), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShow_Email)
            Me._columnSlot43 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19168), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot43)
            Me.columnShow_Sign_Img = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19184), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShow_Sign_Img)
            Me._columnSlot45 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19200), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot45)
            Me._columnSlot46 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19216), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot46)
            Me._columnSlot47 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19232), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot47)
            Me._columnSlot48 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19248), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot48)
            Me._columnSlot49 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19264), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot49)
            Me._columnSlot50 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19280), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot50)
            Me.Columnaqal = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19296), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Columnaqal)
            Me._columnSlot52 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19312), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSlot52)
            Me.columnShow_Municipal_Expiry = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19328), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShow_Municipal_Expiry)
            Me.columnShow_Commercial_Acive = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(19344), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShow_Commercial_Acive)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.StringTable.GetString(146894), New Global.System.Data.DataColumn() {Me._columnSlot01}, true))
            Me._columnSlot01.AutoIncrement = true
            Me._columnSlot01.AutoIncrementSeed = -1
            Me._columnSlot01.AutoIncrementStep = -1
            Me._columnSlot01.AllowDBNull = false
            Me._columnSlot01.Unique = true
            Me._columnSlot03.MaxLength = 90
            Me._columnSlot04.MaxLength = 90
            Me._adressAColumn.MaxLength = 100
            Me._adressEColumn.MaxLength = 100
            Me._columnSlot07.MaxLength = 20
            Me._columnSlot08.MaxLength = 20
            Me._columnSlot09.MaxLength = 20
            Me.columnDirectorate_Ar.MaxLength = 60
            Me._columnSlot11.MaxLength = 50
            Me._columnSlot12.MaxLength = 8
            Me._columnSlot13.MaxLength = 8
            Me._columnSlot14.MaxLength = 255
            Me._columnSlot15.MaxLength = 20
            Me.columnLogo_Name.MaxLength = 536870910
            Me._columnSlot23.ReadOnly = true
            Me._columnSlot23.MaxLength = 255
            Me._columnSlot24.ReadOnly = true
            Me._columnSlot24.MaxLength = 255
            Me._columnSlot25.ReadOnly = true
            Me._columnSlot26.ReadOnly = true
            Me._columnSlot27.ReadOnly = true
            Me.columnShow_OwnerDetailNational.ReadOnly = true
            Me._columnSlot29.ReadOnly = true
            Me._columnSlot30.ReadOnly = true
            Me._columnSlot31.ReadOnly = true
            Me._columnSlot32.MaxLength = 536870910
            Me._columnSlot33.ReadOnly = true
            Me._columnSlot34.ReadOnly = true
            Me._columnSlot35.ReadOnly = true
            Me._columnSlot37.ReadOnly = true
            Me.columnShow_Directorate_Ar.ReadOnly = true
            Me._columnSlot39.ReadOnly = true
            Me._columnSlot40.ReadOnly = true
            Me._columnSlot41.ReadOnly = true
            Me.columnShow_Email.ReadOnly = true
            Me._columnSlot43.ReadOnly = true
            Me.columnShow_Sign_Img.ReadOnly = true
            Me._columnSlot45.ReadOnly = true
            Me._columnSlot46.ReadOnly = true
            Me._columnSlot47.ReadOnly = true
            Me._columnSlot48.ReadOnly = true
            Me._columnSlot49.ReadOnly = true
            Me._columnSlot50.ReadOnly = true
            Me.Columnaqal.ReadOnly = true
            Me._columnSlot52.ReadOnly = true
            Me.columnShow_Municipal_Expiry.ReadOnly = true
            Me.columnShow_Commercial_Acive.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewCompanyRow() As CompanyRow
            Return CType(Me.NewRow,CompanyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CompanyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CompanyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CompanyRowChanged(Me, New CompanyRowChangeEvent(CType(e.Row,CompanyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CompanyRowChanging(Me, New CompanyRowChangeEvent(CType(e.Row,CompanyRow), e.Action))
        End Sub
        
    End Class
    
End Class
