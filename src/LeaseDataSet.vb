' Defines two strongly typed tables nested in LeaseDataSet, each keeping private DataColumn fields
' bound to the columns in its own Columns collection. The public constructors create the columns
' in InitClass between BeginInit and EndInit, and InitColumns or InitVars later rebind the fields
' by column name, so the names used in both places must match. Every row comes from
' NewRowFromBuilder as the table's typed row class, which is why the row-event overrides and
' indexers can cast rows without checks. The shared GetTypedTableSchema builds the XML schema type
' for the first table and registers the dataset schema in the caller's schema set.
Option Strict Off
Option Explicit On

Partial Public Class LeaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Aqod_DofDataTable
        Inherits Global.System.Data.TypedTableBase(Of Aqod_DofRow)
        
        ''' <summary>
        ''' Primary key column; InitClass makes it auto-incrementing with negative values, non-null
        ''' and unique.
        ''' </summary>
        Private _idColumn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The only column field in this table exposed through a public property (AqodIDColumn).
        ''' </summary>
        Private _aqodIdColumn As Global.System.Data.DataColumn
        
        Private _codeColumn As Global.System.Data.DataColumn
        
        Private _datMnColumn As Global.System.Data.DataColumn
        
        Private _datMnTxColumn As Global.System.Data.DataColumn
        
        Private _datToColumn As Global.System.Data.DataColumn
        
        Private _datToTxColumn As Global.System.Data.DataColumn
        
        Private _monteColumn As Global.System.Data.DataColumn
        
        Private _endDateColumn As Global.System.Data.DataColumn
        
        Private _flagColumn As Global.System.Data.DataColumn
        
        Private _sndDatColumn As Global.System.Data.DataColumn
        
        Private _monthColumn As Global.System.Data.DataColumn
        
        Private _countColumn As Global.System.Data.DataColumn
        
        Private _notesColumn As Global.System.Data.DataColumn
        
        Private _descriptionColumn As Global.System.Data.DataColumn
        
        Private _payTypColumn As Global.System.Data.DataColumn
        
        Private _addressColumn As Global.System.Data.DataColumn
        
        Private _baqyColumn As Global.System.Data.DataColumn
        
        Private _sequenceColumn As Global.System.Data.DataColumn
        
        Private _ordinalColumn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass so the columns, the primary-key constraint and
        ''' the column settings are applied as one initialization of the table.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.StringTable.GetString(12808)
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table; no columns are created here.
        ''' CaseSensitive, Locale and Namespace are taken only where they differ from the owning
        ''' DataSet, so otherwise this table keeps following the DataSet's values. The source table
        ''' must belong to a DataSet, because table.DataSet is dereferenced in each test.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two culture objects with the same
            ' name count as equal and no Locale is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Rebinds every column field by looking up the column with the same resource-string key
        ''' that InitClass used; a lookup by an unknown name returns Nothing, so changing a key in
        ''' one method but not the other leaves that field Nothing.
        ''' </summary>
        Friend Sub InitColumns()
            Me._idColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(1856))
            Me._aqodIdColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14122))
            Me._codeColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14138))
            Me._datMnColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14156))
            Me._datMnTxColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14170))
            Me._datToColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14188))
            Me._datToTxColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14202))
            Me._monteColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14220))
            Me._endDateColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14234))
            Me._flagColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14246))
            Me._sndDatColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14258))
            Me._monthColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14274))
            Me._countColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14294))
            Me._notesColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13680))
            Me._descriptionColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14308))
            Me._payTypColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14318))
            Me._addressColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14334))
            Me._baqyColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14346))
            Me._sequenceColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(1202))
            Me._ordinalColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(1316))
        End Sub
        
        Public ReadOnly Property AqodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._aqodIdColumn
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events; the On... overrides below raise them after
        ''' the base handlers run, passing the row already cast to Aqod_DofRow.
        ''' </summary>
        Public Event Aqod_DofRowChanging As Aqod_DofRowChangeEventHandler
        
        Public Event Aqod_DofRowChanged As Aqod_DofRowChangeEventHandler
        
        Public Event Aqod_DofRowDeleting As Aqod_DofRowChangeEventHandler
        
        Public Event Aqod_DofRowDeleted As Aqod_DofRowChangeEventHandler
        
        ''' <summary>
        ''' Creates the 20 columns in a fixed order, which becomes their ordinal position in
        ''' Columns. Each column type is resolved at run time from a metadata token, and columns
        ''' that pass the same token share a type: for example id, aqodId, code, count, sequence and
        ''' ordinal all use one token. MappingType.Element makes each column serialize as a child
        ''' XML element.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(1856), Global.System.Type.GetTypeFromHandle(Global.App.MetadataHandles.MetadataHandleResolver.TypeHandleFromToken(16777219)), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._aqodIdColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14122), Global.System.Type.GetTypeFromHandle(Global.App.MetadataHandles.MetadataHandleResolver.TypeHandleFromToken(16777219)), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._aqodIdColumn)
            Me._codeColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14138), Global.System.Type.GetTypeFromHandle(Global.App.MetadataHandles.MetadataHandleResolver.TypeHandleFromToken(16777219)), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._codeColumn)
            Me._datMnColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14156), Global.System.Type.GetTypeFromHandle(Global.App.MetadataHandles.MetadataHandleResolver.TypeHandleFromToken(16777485)), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._datMnColumn)
            Me._datMnTxColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14170), Global.System.Type.GetTypeFromHandle(Global.App.MetadataHandles.MetadataHandleResolver.TypeHandleFromToken(16777226)), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._datMnTxColumn)
            Me._datToColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14188), Global.System.Type.GetTypeFromHandle(Global.App.MetadataHandles.MetadataHandleResolver.TypeHandleFromToken(16777485)), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._datToColumn)
            Me._datToTxColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14202), Global.System.Type.GetTypeFromHandle(Global.App.MetadataHandles.MetadataHandleResolver.TypeHandleFromToken(16777226)), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._datToTxColumn)
            Me._monteColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14220), Global.System.Type.GetTypeFromHandle(Global.App.MetadataHandles.MetadataHandleResolver.TypeHandleFromToken(16777412)), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._monteColumn)
            Me._endDateColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14234), Global.System.Type.GetTypeFromHandle(Global.App.MetadataHandles.MetadataHandleResolver.TypeHandleFromToken(16777412)), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._endDateColumn)
            Me._flagColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14246), Global.System.Type.GetTypeFromHandle(Global.App.MetadataHandles.MetadataHandleResolver.TypeHandleFromToken(16777220)), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._flagColumn)
            Me._sndDatColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14258), Global.System.Type.GetTypeFromHandle(Global.App.MetadataHandles.MetadataHandleResolver.TypeHandleFromToken(16777485)), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sndDatColumn)
            Me._monthColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14274), Global.System.Type.GetTypeFromHandle(Global.App.MetadataHandles.MetadataHandleResolver.TypeHandleFromToken(16777226)), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._monthColumn)
            Me._countColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14294), Global.System.Type.GetTypeFromHandle(Global.App.MetadataHandles.MetadataHandleResolver.TypeHandleFromToken(16777219)), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._countColumn)
            Me._notesColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13680), Global.System.Type.GetTypeFromHandle(Global.App.MetadataHandles.MetadataHandleResolver.TypeHandleFromToken(16777226)), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._notesColumn)
            Me._descriptionColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14308), Global.System.Type.GetTypeFromHandle(Global.App.MetadataHandles.MetadataHandleResolver.TypeHandleFromToken(16777226)), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._descriptionColumn)
            Me._payTypColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14318), Global.System.Type.GetTypeFromHandle(Global.App.MetadataHandles.MetadataHandleResolver.TypeHandleFromToken(16777226)), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payTypColumn)
            Me._addressColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14334), Global.System.Type.GetTypeFromHandle(Global.App.MetadataHandles.MetadataHandleResolver.TypeHandleFromToken(16777226)), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._addressColumn)
            Me._baqyColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14346), Global.System.Type.GetTypeFromHandle(Global.App.MetadataHandles.MetadataHandleResolver.TypeHandleFromToken(16777412)), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._baqyColumn)
            Me._sequenceColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(1202), Global.System.Type.GetTypeFromHandle(Global.App.MetadataHandles.MetadataHandleResolver.TypeHandleFromToken(16777219)), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sequenceColumn)
            Me._ordinalColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(1316), Global.System.Type.GetTypeFromHandle(Global.App.MetadataHandles.MetadataHandleResolver.TypeHandleFromToken(16777219)), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._ordinalColumn)
            ' Passing true makes this unique constraint the table's primary key, so Rows.Find
            ' searches by id and adding a row whose id already exists is rejected.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(ResourceStrings.StringTable.GetString(146894), New Global.System.Data.DataColumn() {Me._idColumn}, true))
            ' With seed -1 and step -1 the first new row gets id -1, the next -2, then -3, and so
            ' on, keeping generated ids apart from any non-negative ids already loaded into the
            ' table.
            Me._idColumn.AutoIncrement = true
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            ' A row cannot be added with a null id; because of auto-increment this only comes into
            ' play if a caller sets id to DBNull explicitly.
            Me._idColumn.AllowDBNull = false
            Me._idColumn.Unique = true
            ' Length limits on the text columns; assigning a longer string to one of these columns
            ' is rejected with an exception at assignment time, not when the row is saved.
            Me._datMnTxColumn.MaxLength = 10
            Me._datToTxColumn.MaxLength = 10
            Me._monthColumn.MaxLength = 10
            Me._notesColumn.MaxLength = 536870910
            Me._descriptionColumn.MaxLength = 100
            Me._payTypColumn.MaxLength = 20
            Me._addressColumn.MaxLength = 200
        End Sub
        
        ''' <summary>
        ''' Returns a detached row carrying the column defaults and the next negative id; it joins
        ''' the table only after the caller adds it to Rows. The cast holds because
        ''' NewRowFromBuilder produces every row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewAqod_DofRow() As Aqod_DofRow
            Return CType(Me.NewRow,Aqod_DofRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this for every row it creates, including rows made while loading
        ''' data, which is what guarantees every row here is an Aqod_DofRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Aqod_DofRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base, so row arrays the base table builds use
        ''' Aqod_DofRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Aqod_DofRow)
        End Function
        
        ''' <summary>
        ''' Runs the base handling first so untyped RowChanged listeners see the change before typed
        ''' ones; the typed event is raised only when its hidden backing delegate
        ''' Aqod_DofRowChangedEvent has subscribers, so no event arguments are allocated otherwise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Aqod_DofRowChangedEvent) Is Nothing) Then
                RaiseEvent Aqod_DofRowChanged(Me, New Aqod_DofRowChangeEvent(CType(e.Row,Aqod_DofRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged; because this runs before the change is committed, an
        ''' exception thrown by a typed handler aborts the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Aqod_DofRowChangingEvent) Is Nothing) Then
                RaiseEvent Aqod_DofRowChanging(Me, New Aqod_DofRowChangeEvent(CType(e.Row,Aqod_DofRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for deletions; the row is already in the Deleted state here, so a handler
        ''' that reads its current values gets DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Aqod_DofRowDeletedEvent) Is Nothing) Then
                RaiseEvent Aqod_DofRowDeleted(Me, New Aqod_DofRowChangeEvent(CType(e.Row,Aqod_DofRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the row is marked Deleted, so handlers can still read its values; an
        ''' exception from a handler stops the deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Aqod_DofRowDeletingEvent) Is Nothing) Then
                RaiseEvent Aqod_DofRowDeleting(Me, New Aqod_DofRowChangeEvent(CType(e.Row,Aqod_DofRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once; unlike row.Delete, it leaves no
        ''' Deleted row behind for a later update to act on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveAqod_DofRow(ByVal row As Aqod_DofRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type describing this table for XML serialization and makes sure the
        ''' dataset schema is present in xs. The type is always returned; only whether xs gains the
        ''' dataset schema depends on the comparison below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset supplies the namespace for the fixed attribute and the schema
            ' registered in xs.
            Dim ds As LeaseDataSet = New LeaseDataSet()
            ' First wildcard: zero or more elements from its namespace; Lax means an element is
            ' validated only when a schema for it is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ResourceStrings.StringTable.GetString(146920)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard is required once (MinOccurs 1), also with lax validation.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = ResourceStrings.StringTable.GetString(146988)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = ResourceStrings.StringTable.GetString(147074)
            ' The fixed attribute value is the namespace of a new LeaseDataSet, not of any dataset
            ' instance the caller holds.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = ResourceStrings.StringTable.GetString(147096)
            attribute2.FixedValue = ResourceStrings.StringTable.GetString(147156)
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison is needed only when xs already holds schemas for the dataset's target
            ' namespace; otherwise execution goes straight to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is serialized to s1 once and compared against each
                    ' candidate in turn.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate so bytes from an earlier, longer
                        ' schema do not count toward the next comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates of a different byte length are skipped without a scan; for
                        ' example, a 500-byte candidate is never compared with a 480-byte
                        ' serialization of this schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together one byte at a time, and the scan stops
                            ' at the first unequal pair or when s1 reaches its end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the scan ends at the end of s1, the method returns without
                            ' adding the schema to xs, leaving the set's existing entry in place.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every path out of the Try, including the early Return and an
                    ' exception from Write, so both streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema shares the namespace or no candidate's comparison reached the
            ' end of s1.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dbo_DofatFalsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dbo_DofatFalsRow)
        
        ''' <summary>
        ''' Column fields for the three columns; here the names are string literals, and InitVars
        ''' must use exactly the names InitClass gives.
        ''' </summary>
        Private _dofatIdColumn As Global.System.Data.DataColumn
        
        Private _sumMontColumn As Global.System.Data.DataColumn
        
        Private _contDofaColumn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Unlike the first table, the table name comes from resource key 12828 while the column
        ''' names are literals.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.StringTable.GetString(12828)
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Same copying rules as the first table's copy constructor: the source table must belong
        ''' to a DataSet, and no columns are created.
        ''' </summary>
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
        
        ''' <summary>
        ''' The base constructor restores the table and its columns from the serialized data;
        ''' InitVars then binds the fields to those columns, without which the column properties
        ''' would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' These properties return the fields set by InitClass or InitVars and are Nothing until
        ''' one of those has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DofatIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._dofatIdColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SumMontColumn() As Global.System.Data.DataColumn
            Get
                Return Me._sumMontColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ContDofaColumn() As Global.System.Data.DataColumn
            Get
                Return Me._contDofaColumn
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides the property from designer property grids. The value equals
        ''' Rows.Count, which includes rows marked Deleted but not yet removed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Valid indexes run from 0 to Count minus 1; any other index raises
        ''' IndexOutOfRangeException from Rows. Deleted rows are returned as well, and the cast
        ''' holds because NewRowFromBuilder creates every row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dbo_DofatFalsRow
            Get
                Return CType(Me.Rows(index),dbo_DofatFalsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events with the dbo_DofatFalsRowChangeEventHandler signature, so handlers
        ''' receive this table's row type.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event dbo_DofatFalsRowChanging As dbo_DofatFalsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event dbo_DofatFalsRowChanged As dbo_DofatFalsRowChangeEventHandler
        
        ''' <summary>
        ''' Looks columns up by their literal names; a name missing from Columns returns Nothing,
        ''' leaving that field unset.
        ''' </summary>
        Friend Sub InitVars()
            Me._dofatIdColumn = MyBase.Columns("DofatID")
            Me._sumMontColumn = MyBase.Columns("SumMont")
            Me._contDofaColumn = MyBase.Columns("ContDofa")
        End Sub
        
        ''' <summary>
        ''' DofatID and ContDofa hold Integer values and SumMont holds Double. No key, constraint,
        ''' null rule or length limit is set, so two rows with DofatID 5, or a row with no values at
        ''' all, are both accepted.
        ''' </summary>
        Private Sub InitClass()
            Me._dofatIdColumn = New Global.System.Data.DataColumn("DofatID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dofatIdColumn)
            Me._sumMontColumn = New Global.System.Data.DataColumn("SumMont", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sumMontColumn)
            Me._contDofaColumn = New Global.System.Data.DataColumn("ContDofa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._contDofaColumn)
        End Sub
        
        ''' <summary>
        ''' Makes every row of this table a dbo_DofatFalsRow, which the Item indexer's cast relies
        ''' on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dbo_DofatFalsRow(builder)
        End Function
    End Class
    
End Class
