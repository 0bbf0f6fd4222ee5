Partial Public Class LeaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SndKDataTable
        Inherits Global.System.Data.TypedTableBase(Of SndKRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _receiptNoColumn As Global.System.Data.DataColumn
        
        Private _dateColumn As Global.System.Data.DataColumn
        
        Private _dateTextColumn As Global.System.Data.DataColumn
        
        Private _amountColumn As Global.System.Data.DataColumn
        
        Private _accountIdColumn As Global.System.Data.DataColumn
        
        Private _accountNameColumn As Global.System.Data.DataColumn
        
        Private _contactIdColumn As Global.System.Data.DataColumn
        
        Private _mobileColumn As Global.System.Data.DataColumn
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _notesColumn As Global.System.Data.DataColumn
        
        Private _payTypeColumn As Global.System.Data.DataColumn
        
        Private _bankColumn As Global.System.Data.DataColumn
        
        Private _typeColumn As Global.System.Data.DataColumn
        
        Private _strIdColumn As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.StringTable.GetString(12928)
            Me.BeginInit
            Me.CreateColumns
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SndKRowChanging As SndKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SndKRowChanged As SndKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SndKRowDeleting As SndKRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SndKRowDeleted As SndKRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddSndKRow(ByVal row As SndKRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddSndKRow(ByVal SndNo As Integer, ByVal Dat As Date, ByVal DatTx As String, ByVal Mont As Double, ByVal AqarID As Integer, ByVal AqarNam As String, ByVal ID_C As Integer, ByVal Mobil As String, ByVal Nam As String, ByVal Nots As String, ByVal PayTyp As String, ByVal Bank As String, ByVal Typ As String, ByVal StrID As String) As SndKRow
            Dim rowSndKRow As SndKRow = CType(Me.NewRow,SndKRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SndNo, Dat, DatTx, Mont, AqarID, AqarNam, ID_C, Mobil, Nam, Nots, PayTyp, Bank, Typ, StrID}
            rowSndKRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSndKRow)
            Return rowSndKRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As SndKRow
            Return CType(Me.Rows.Find(New Object() {ID}),SndKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SndKDataTable = CType(MyBase.Clone,SndKDataTable)
            cln.InitColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SndKDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitColumns()
            Me._idColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(1856))
            Me._receiptNoColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14294))
            Me._dateColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13364))
            Me._dateTextColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13374))
            Me._amountColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(22282))
            Me._accountIdColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(1660))
            Me._accountNameColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13230))
            Me._contactIdColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(22294))
            Me._mobileColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(18802))
            Me._nameColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(11440))
            Me._notesColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13680))
            Me._payTypeColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14318))
            Me._bankColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14334))
            Me._typeColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13268))
            Me._strIdColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13788))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub CreateColumns()
            Me._idColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(1856), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._receiptNoColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14294), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._receiptNoColumn)
            Me._dateColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13364), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dateColumn)
            Me._dateTextColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13374), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dateTextColumn)
            Me._amountColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(22282), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amountColumn)
            Me._accountIdColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(1660), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._accountIdColumn)
            Me._accountNameColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13230), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._accountNameColumn)
            Me._contactIdColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(22294), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._contactIdColumn)
            Me._mobileColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18802), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._mobileColumn)
            Me._nameColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(11440), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nameColumn)
            Me._notesColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13680), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._notesColumn)
            Me._payTypeColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14318), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payTypeColumn)
            Me._bankColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14334), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._bankColumn)
            Me._typeColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13268), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typeColumn)
            Me._strIdColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13788), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._strIdColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.StringTable.GetString(146894), New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._dateTextColumn.MaxLength = 10
            Me._accountNameColumn.MaxLength = 255
            Me._mobileColumn.MaxLength = 100
            Me._nameColumn.MaxLength = 255
            Me._notesColumn.MaxLength = 536870910
            Me._payTypeColumn.MaxLength = 20
            Me._bankColumn.MaxLength = 200
            Me._typeColumn.ReadOnly = true
            Me._typeColumn.MaxLength = 255
            Me._strIdColumn.ReadOnly = true
            Me._strIdColumn.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewSndKRow() As SndKRow
            Return CType(Me.NewRow,SndKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SndKRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SndKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SndKRowChanged(Me, New SndKRowChangeEvent(CType(e.Row,SndKRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SndKRowChanging(Me, New SndKRowChangeEvent(CType(e.Row,SndKRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SndKRowDeleted(Me, New SndKRowChangeEvent(CType(e.Row,SndKRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SndKRowDeleting(Me, New SndKRowChangeEvent(CType(e.Row,SndKRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveSndKRow(ByVal row As SndKRow)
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
            attribute2.FixedValue = ResourceStrings.StringTable.GetString(147432)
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
