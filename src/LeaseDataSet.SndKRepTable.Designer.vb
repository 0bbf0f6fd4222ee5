Option Strict Off
Option Explicit On

Partial Public Class LeaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SndK_RepDataTable
        Inherits Global.System.Data.TypedTableBase(Of SndK_RepRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _sndNoColumn As Global.System.Data.DataColumn
        
        Private _datColumn As Global.System.Data.DataColumn
        
        Private _datTxColumn As Global.System.Data.DataColumn
        
        Private _montColumn As Global.System.Data.DataColumn
        
        Private _aqarIdColumn As Global.System.Data.DataColumn
        
        Private _aqarNamColumn As Global.System.Data.DataColumn
        
        Private _mobilColumn As Global.System.Data.DataColumn
        
        Private _namColumn As Global.System.Data.DataColumn
        
        Private _notsColumn As Global.System.Data.DataColumn
        
        Private _payTypColumn As Global.System.Data.DataColumn
        
        Private _bankColumn As Global.System.Data.DataColumn
        
        Private _strIdColumn As Global.System.Data.DataColumn
        
        Private _typColumn As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.StringTable.GetString(12952)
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
        
        Public Event SndK_RepRowChanging As SndK_RepRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SndK_RepRowChanged As SndK_RepRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SndK_RepRowDeleting As SndK_RepRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SndK_RepRowDeleted As SndK_RepRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddSndK_RepRow(ByVal row As SndK_RepRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddSndK_RepRow( _
                    ByVal ID As Integer,  _
                    ByVal SndNo As Integer,  _
                    ByVal Dat As Date,  _
                    ByVal DatTx As String,  _
                    ByVal Mont As Double,  _
                    ByVal AqarID As Integer,  _
                    ByVal AqarNam As String,  _
                    ByVal Mobil As String,  _
                    ByVal Nam As String,  _
                    ByVal Nots As String,  _
                    ByVal PayTyp As String,  _
                    ByVal Bank As String,  _
                    ByVal StrID As String,  _
                    ByVal Typ As String) As SndK_RepRow
            Dim rowSndK_RepRow As SndK_RepRow = CType(Me.NewRow,SndK_RepRow)
            Dim columnValuesArray() As Object = New Object() {ID, SndNo, Dat, DatTx, Mont, AqarID, AqarNam, Mobil, Nam, Nots, PayTyp, Bank, StrID, Typ}
            rowSndK_RepRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSndK_RepRow)
            Return rowSndK_RepRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SndK_RepDataTable = CType(MyBase.Clone,SndK_RepDataTable)
            cln.InitColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SndK_RepDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitColumns()
            Me._idColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(1856))
            Me._sndNoColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14294))
            Me._datColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13364))
            Me._datTxColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13374))
            Me._montColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(22282))
            Me._aqarIdColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(1660))
            Me._aqarNamColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13230))
            Me._mobilColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(18802))
            Me._namColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(11440))
            Me._notsColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13680))
            Me._payTypColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14318))
            Me._bankColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(14334))
            Me._strIdColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13788))
            Me._typColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13268))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub CreateColumns()
            Me._idColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(1856), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._sndNoColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14294), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sndNoColumn)
            Me._datColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13364), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._datColumn)
            Me._datTxColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13374), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._datTxColumn)
            Me._montColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(22282), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._montColumn)
            Me._aqarIdColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(1660), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._aqarIdColumn)
            Me._aqarNamColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13230), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._aqarNamColumn)
            Me._mobilColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(18802), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._mobilColumn)
            Me._namColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(11440), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._namColumn)
            Me._notsColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13680), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._notsColumn)
            Me._payTypColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14318), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payTypColumn)
            Me._bankColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(14334), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._bankColumn)
            Me._strIdColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13788), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._strIdColumn)
            Me._typColumn = New Global.System.Data.DataColumn(ResourceStrings.StringTable.GetString(13268), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typColumn)
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._datTxColumn.MaxLength = 10
            Me._aqarNamColumn.MaxLength = 255
            Me._mobilColumn.MaxLength = 100
            Me._namColumn.MaxLength = 255
            Me._notsColumn.MaxLength = 536870910
            Me._payTypColumn.MaxLength = 20
            Me._bankColumn.MaxLength = 200
            Me._strIdColumn.ReadOnly = true
            Me._strIdColumn.MaxLength = 255
            Me._typColumn.ReadOnly = true
            Me._typColumn.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewSndK_RepRow() As SndK_RepRow
            Return CType(Me.NewRow,SndK_RepRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SndK_RepRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SndK_RepRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SndK_RepRowChanged(Me, New SndK_RepRowChangeEvent(CType(e.Row,SndK_RepRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SndK_RepRowChanging(Me, New SndK_RepRowChangeEvent(CType(e.Row,SndK_RepRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SndK_RepRowDeleted(Me, New SndK_RepRowChangeEvent(CType(e.Row,SndK_RepRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SndK_RepRowDeleting(Me, New SndK_RepRowChangeEvent(CType(e.Row,SndK_RepRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveSndK_RepRow(ByVal row As SndK_RepRow)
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
            attribute2.FixedValue = ResourceStrings.StringTable.GetString(147492)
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
    Partial Public Class StatMentDataTable
        Inherits Global.System.Data.TypedTableBase(Of StatMentRow)
        
        Private _datColumn As Global.System.Data.DataColumn
        
        Private _datTxColumn As Global.System.Data.DataColumn
        
        Private _aqarNamColumn As Global.System.Data.DataColumn
        
        Private _amelNamColumn As Global.System.Data.DataColumn
        
        Private _malkNamColumn As Global.System.Data.DataColumn
        
        Private _detailsColumn As Global.System.Data.DataColumn
        
        Private _debtColumn As Global.System.Data.DataColumn
        
        Private _credtColumn As Global.System.Data.DataColumn
        
        Private _moqablColumn As Global.System.Data.DataColumn
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _statementTypeColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.StringTable.GetString(12972)
            Me.BeginInit
            Me.CreateColumns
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
        
        Friend Sub BindColumns()
            Me._datColumn = MyBase.Columns("Dat")
            Me._datTxColumn = MyBase.Columns("DatTx")
            Me._aqarNamColumn = MyBase.Columns("AqarNam")
            Me._amelNamColumn = MyBase.Columns("AmelNam")
            Me._malkNamColumn = MyBase.Columns("MalkNam")
            Me._detailsColumn = MyBase.Columns("Details")
            Me._debtColumn = MyBase.Columns("Debt")
            Me._credtColumn = MyBase.Columns("Credt")
            Me._moqablColumn = MyBase.Columns("Moqabl")
            Me._idColumn = MyBase.Columns("ID")
            Me._statementTypeColumn = MyBase.Columns("StatementType")
        End Sub
        
        Private Sub CreateColumns()
            Me._datColumn = New Global.System.Data.DataColumn("Dat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._datColumn)
            Me._datTxColumn = New Global.System.Data.DataColumn("DatTx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._datTxColumn)
            Me._aqarNamColumn = New Global.System.Data.DataColumn("AqarNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._aqarNamColumn)
            Me._amelNamColumn = New Global.System.Data.DataColumn("AmelNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amelNamColumn)
            Me._malkNamColumn = New Global.System.Data.DataColumn("MalkNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._malkNamColumn)
            Me._detailsColumn = New Global.System.Data.DataColumn("Details", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._detailsColumn)
            Me._debtColumn = New Global.System.Data.DataColumn("Debt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._debtColumn)
            Me._credtColumn = New Global.System.Data.DataColumn("Credt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._credtColumn)
            Me._moqablColumn = New Global.System.Data.DataColumn("Moqabl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._moqablColumn)
            Me._idColumn = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._statementTypeColumn = New Global.System.Data.DataColumn("StatementType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._statementTypeColumn)
            MyBase.Columns.Add("PricEgar", GetType(Double))
            MyBase.Columns.Add("StrID", GetType(String))
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StatMentRow(builder)
        End Function
    End Class
    
End Class
