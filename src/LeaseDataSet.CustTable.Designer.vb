Option Strict Off
Option Explicit On

Partial Public Class LeaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustDataTable
        Inherits Global.System.Data.TypedTableBase(Of CustRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _nameColumn As Global.System.Data.DataColumn
        
        Private _mobileColumn As Global.System.Data.DataColumn
        
        Private _textColumn4 As Global.System.Data.DataColumn
        
        Private _billDataColumn As Global.System.Data.DataColumn
        
        Private _addressColumn As Global.System.Data.DataColumn
        
        Private _notesColumn As Global.System.Data.DataColumn
        
        Private _strIdColumn As Global.System.Data.DataColumn
        
        Private _amountColumn As Global.System.Data.DataColumn
        
        Private _extra1Column As Global.System.Data.DataColumn
        
        Private _extra2Column As Global.System.Data.DataColumn
        
        Private _extra3Column As Global.System.Data.DataColumn
        
        Private _extra4Column As Global.System.Data.DataColumn
        
        Private _extra5Column As Global.System.Data.DataColumn
        
        Private _extra6Column As Global.System.Data.DataColumn
        
        Private _extra7Column As Global.System.Data.DataColumn
        
        Private _extra8Column As Global.System.Data.DataColumn
        
        Private _extra9Column As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.StringTable.GetString(12992)
            Me.BeginInit
            Me.InitializeColumns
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
        
        Friend Sub InitColumns()
            Me._idColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(1856))
            Me._nameColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(11440))
            Me._mobileColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(18802))
            Me._textColumn4 = MyBase.Columns(ResourceStrings.StringTable.GetString(13268))
            Me._billDataColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(23696))
            Me._addressColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13306))
            Me._notesColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13680))
            Me._strIdColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13788))
            Me._amountColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(23714))
            Me._extra1Column = MyBase.Columns(ResourceStrings.StringTable.GetString(23726))
            Me._extra2Column = MyBase.Columns(ResourceStrings.StringTable.GetString(23736))
            Me._extra3Column = MyBase.Columns(ResourceStrings.StringTable.GetString(23746))
            Me._extra4Column = MyBase.Columns(ResourceStrings.StringTable.GetString(23756))
            Me._extra5Column = MyBase.Columns(ResourceStrings.StringTable.GetString(23766))
            Me._extra6Column = MyBase.Columns(ResourceStrings.StringTable.GetString(23776))
            Me._extra7Column = MyBase.Columns(ResourceStrings.StringTable.GetString(23786))
            Me._extra8Column = MyBase.Columns(ResourceStrings.StringTable.GetString(23796))
            Me._extra9Column = MyBase.Columns(ResourceStrings.StringTable.GetString(23806))
        End Sub
        
        Public Event CustRowChanging As CustRowChangeEventHandler
        
        Public Event CustRowChanged As CustRowChangeEventHandler
        
        Public Event CustRowDeleting As CustRowChangeEventHandler
        
        Public Event CustRowDeleted As CustRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitializeColumns()
            Me._idColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(1856), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._nameColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(11440), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._nameColumn)
            Me._mobileColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18802), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._mobileColumn)
            Me._textColumn4 = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13268), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._textColumn4)
            Me._billDataColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(23696), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._billDataColumn)
            Me._addressColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13306), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._addressColumn)
            Me._notesColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13680), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._notesColumn)
            Me._strIdColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13788), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._strIdColumn)
            Me._amountColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(23714), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amountColumn)
            Me._extra1Column = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(23726), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extra1Column)
            Me._extra2Column = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(23736), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extra2Column)
            Me._extra3Column = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(23746), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extra3Column)
            Me._extra4Column = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(23756), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extra4Column)
            Me._extra5Column = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(23766), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extra5Column)
            Me._extra6Column = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(23776), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extra6Column)
            Me._extra7Column = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(23786), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extra7Column)
            Me._extra8Column = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(23796), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extra8Column)
            Me._extra9Column = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(23806), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._extra9Column)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.StringTable.GetString(146894), New Global.System.Data.DataColumn() {Me._idColumn}, true))
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            Me._nameColumn.MaxLength = 255
            Me._mobileColumn.MaxLength = 100
            Me._textColumn4.MaxLength = 20
            Me._billDataColumn.MaxLength = 255
            Me._addressColumn.MaxLength = 150
            Me._notesColumn.MaxLength = 255
            Me._strIdColumn.ReadOnly = true
            Me._strIdColumn.MaxLength = 255
            Me._extra1Column.MaxLength = 80
            Me._extra2Column.MaxLength = 80
            Me._extra3Column.MaxLength = 80
            Me._extra4Column.MaxLength = 80
            Me._extra5Column.MaxLength = 80
            Me._extra6Column.MaxLength = 80
            Me._extra7Column.MaxLength = 80
            Me._extra8Column.MaxLength = 80
            Me._extra9Column.MaxLength = 80
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewCustRow() As CustRow
            Return CType(Me.NewRow,CustRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CustRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CustRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CustRowChanged(Me, New CustRowChangeEvent(CType(e.Row,CustRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CustRowChanging(Me, New CustRowChangeEvent(CType(e.Row,CustRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CustRowDeleted(Me, New CustRowChangeEvent(CType(e.Row,CustRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CustRowDeleting(Me, New CustRowChangeEvent(CType(e.Row,CustRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveCustRow(ByVal row As CustRow)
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
            attribute2.FixedValue = ResourceStrings.StringTable.GetString(147568)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ShrotDataTable
        Inherits Global.System.Data.TypedTableBase(Of ShrotRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _noTxColumn As Global.System.Data.DataColumn
        
        Private _bayanColumn As Global.System.Data.DataColumn
        
        Private _typColumn As Global.System.Data.DataColumn
        
        Private _typAkdColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.StringTable.GetString(13004)
            Me.BeginInit
            Me.BuildSchema
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitializeColumns
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NoTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me._noTxColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BayanColumn() As Global.System.Data.DataColumn
            Get
                Return Me._bayanColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TypColumn() As Global.System.Data.DataColumn
            Get
                Return Me._typColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TypAkdColumn() As Global.System.Data.DataColumn
            Get
                Return Me._typAkdColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ShrotRow
            Get
                Return CType(Me.Rows(index),ShrotRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ShrotRowChanging As ShrotRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ShrotRowChanged As ShrotRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ShrotRowDeleting As ShrotRowChangeEventHandler
        
        Friend Sub InitializeColumns()
            Me._idColumn = MyBase.Columns("ID")
            Me._noTxColumn = MyBase.Columns("NoTx")
            Me._bayanColumn = MyBase.Columns("Bayan")
            Me._typColumn = MyBase.Columns("Typ")
            Me._typAkdColumn = MyBase.Columns("TypAkd")
        End Sub
        
        Private Sub BuildSchema()
            Me._idColumn = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._noTxColumn = New Global.System.Data.DataColumn("NoTx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._noTxColumn)
            Me._bayanColumn = New Global.System.Data.DataColumn("Bayan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._bayanColumn)
            Me._typColumn = New Global.System.Data.DataColumn("Typ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typColumn)
            Me._typAkdColumn = New Global.System.Data.DataColumn("TypAkd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typAkdColumn)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ShrotRow(builder)
        End Function
    End Class
    
End Class
