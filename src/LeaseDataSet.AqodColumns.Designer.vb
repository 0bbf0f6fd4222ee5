Partial Public Class LeaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AqodDataTable
        Inherits Global.System.Data.TypedTableBase(Of AqodRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(1856), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._aqarNameColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13230), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._aqarNameColumn)
            Me._buildNameColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13248), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._buildNameColumn)
            Me._typeColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13268), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typeColumn)
            Me._aqarNumberColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13278), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._aqarNumberColumn)
            Me._tabqColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13294), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._tabqColumn)
            Me._addressColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13306), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._addressColumn)
            Me._typeAkdColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13320), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typeAkdColumn)
            Me._moagrColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13336), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._moagrColumn)
            Me._akdNumberColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13350), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._akdNumberColumn)
            Me._dateColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13364), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dateColumn)
            Me._dateTextColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13374), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dateTextColumn)
            Me._rentPriceColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13388), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._rentPriceColumn)
            Me._questPriceColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13408), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._questPriceColumn)
            Me._taminMontColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13426), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._taminMontColumn)
            Me._zydaNsbaColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13448), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._zydaNsbaColumn)
            Me._zydaYearColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13468), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._zydaYearColumn)
            Me._aqarIdColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13488), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._aqarIdColumn)
            Me._mainIdColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13500), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._mainIdColumn)
            Me._startEgarColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13512), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._startEgarColumn)
            Me._startEgarTextColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13534), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._startEgarTextColumn)
            Me._endEgarColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13560), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._endEgarColumn)
            Me._endEgarTextColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13578), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._endEgarTextColumn)
            Me._periodQuantityColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13600), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._periodQuantityColumn)
            Me._periodTypeColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13620), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._periodTypeColumn)
            Me._electricityColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13640), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._electricityColumn)
            Me._waterColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13660), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._waterColumn)
            Me._notesColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13680), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._notesColumn)
            Me._noteSelectionColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13692), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._noteSelectionColumn)
            Me._smsColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(1202), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._smsColumn)
            Me._waColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(1316), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._waColumn)
            Me._agentMobileColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13708), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._agentMobileColumn)
            Me._agentNameColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13730), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._agentNameColumn)
            Me._ownerMobileColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13748), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ownerMobileColumn)
            Me._ownerNameColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13770), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ownerNameColumn)
            Me._strIdColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13788), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._strIdColumn)
            Me._searchColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13802), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._searchColumn)
            Me._typeAkdTextColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13814), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typeAkdTextColumn)
            Me._moagrTextColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13834), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._moagrTextColumn)
            Me._priceColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13852), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._priceColumn)
            Me._balanceColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13862), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._balanceColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.StringTable.GetString(146894), New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._aqarNameColumn.MaxLength = 255
            Me._buildNameColumn.MaxLength = 100
            Me._typeColumn.MaxLength = 60
            Me._tabqColumn.MaxLength = 30
            Me._addressColumn.MaxLength = 255
            Me._moagrColumn.DefaultValue = false
            Me._akdNumberColumn.MaxLength = 20
            Me._dateTextColumn.MaxLength = 10
            Me._startEgarTextColumn.MaxLength = 10
            Me._endEgarTextColumn.MaxLength = 10
            Me._periodTypeColumn.MaxLength = 20
            Me._electricityColumn.MaxLength = 20
            Me._waterColumn.MaxLength = 20
            Me._notesColumn.MaxLength = 536870910
            Me._noteSelectionColumn.MaxLength = 536870910
            Me._agentMobileColumn.MaxLength = 100
            Me._agentNameColumn.MaxLength = 255
            Me._ownerMobileColumn.MaxLength = 100
            Me._ownerNameColumn.MaxLength = 255
            Me._strIdColumn.ReadOnly = true
            Me._strIdColumn.MaxLength = 255
            Me._searchColumn.ReadOnly = true
            Me._searchColumn.MaxLength = 255
            Me._typeAkdTextColumn.ReadOnly = true
            Me._typeAkdTextColumn.MaxLength = 255
            Me._moagrTextColumn.ReadOnly = true
            Me._moagrTextColumn.MaxLength = 255
            Me._priceColumn.ReadOnly = true
            Me._balanceColumn.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewAqodRow() As AqodRow
            Return CType(Me.NewRow,AqodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AqodRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AqodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AqodRowChanged(Me, New AqodRowChangeEvent(CType(e.Row,AqodRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AqodRowChanging(Me, New AqodRowChangeEvent(CType(e.Row,AqodRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AqodRowDeleted(Me, New AqodRowChangeEvent(CType(e.Row,AqodRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AqodRowDeleting(Me, New AqodRowChangeEvent(CType(e.Row,AqodRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveAqodRow(ByVal row As AqodRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As LeaseDataSet = New LeaseDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ResourceStrings.StringTable.GetString(146920)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = ResourceStrings.StringTable.GetString(146988)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = ResourceStrings.StringTable.GetString(147074)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = ResourceStrings.StringTable.GetString(147096)
            attribute2.FixedValue = ResourceStrings.StringTable.GetString(147126)
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
