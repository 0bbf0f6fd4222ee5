Option Strict Off
Option Explicit On

Partial Public Class LeaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HrkaDataTable
        Inherits Global.System.Data.TypedTableBase(Of HrkaRow)
        
        Private _sndNoColumn As Global.System.Data.DataColumn
        
        Private _datColumn As Global.System.Data.DataColumn
        
        Private _datTxColumn As Global.System.Data.DataColumn
        
        Private _datToColumn As Global.System.Data.DataColumn
        
        Private _datToTxColumn As Global.System.Data.DataColumn
        
        Private _debtColumn As Global.System.Data.DataColumn
        
        Private _credtColumn As Global.System.Data.DataColumn
        
        Private _blncColumn As Global.System.Data.DataColumn
        
        Private _notsColumn As Global.System.Data.DataColumn
        
        Private _payTypColumn As Global.System.Data.DataColumn
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _strIdColumn As Global.System.Data.DataColumn
        
        Private _bankColumn As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.StringTable.GetString(13018)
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
        
        Public Event HrkaRowChanging As HrkaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event HrkaRowChanged As HrkaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event HrkaRowDeleting As HrkaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event HrkaRowDeleted As HrkaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddHrkaRow(ByVal row As HrkaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddHrkaRow(ByVal SndNo As Integer, ByVal Dat As Date, ByVal DatTx As String, ByVal DatTo As Date, ByVal DatToTx As String, ByVal Debt As Double, ByVal Credt As Double, ByVal Blnc As Double, ByVal Nots As String, ByVal PayTyp As String, ByVal ID As Integer, ByVal StrID As String, ByVal Bank As String) As HrkaRow
            Dim rowHrkaRow As HrkaRow = CType(Me.NewRow,HrkaRow)
            Dim columnValuesArray() As Object = New Object() {SndNo, Dat, DatTx, DatTo, DatToTx, Debt, Credt, Blnc, Nots, PayTyp, ID, StrID, Bank}
            rowHrkaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHrkaRow)
            Return rowHrkaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HrkaDataTable = CType(MyBase.Clone,HrkaDataTable)
            cln.InitColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HrkaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitColumns()
            Me._sndNoColumn = MyBase.Columns("SndNo")
            Me._datColumn = MyBase.Columns("Dat")
            Me._datTxColumn = MyBase.Columns("DatTx")
            Me._datToColumn = MyBase.Columns("DatTo")
            Me._datToTxColumn = MyBase.Columns("DatToTx")
            Me._debtColumn = MyBase.Columns("Debt")
            Me._credtColumn = MyBase.Columns("Credt")
            Me._blncColumn = MyBase.Columns("Blnc")
            Me._notsColumn = MyBase.Columns("Nots")
            Me._payTypColumn = MyBase.Columns("PayTyp")
            Me._idColumn = MyBase.Columns("ID")
            Me._strIdColumn = MyBase.Columns("StrID")
            Me._bankColumn = MyBase.Columns("Bank")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub CreateColumns()
            Me._sndNoColumn = New Global.System.Data.DataColumn("SndNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sndNoColumn)
            Me._datColumn = New Global.System.Data.DataColumn("Dat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._datColumn)
            Me._datTxColumn = New Global.System.Data.DataColumn("DatTx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._datTxColumn)
            Me._datToColumn = New Global.System.Data.DataColumn("DatTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._datToColumn)
            Me._datToTxColumn = New Global.System.Data.DataColumn("DatToTx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._datToTxColumn)
            Me._debtColumn = New Global.System.Data.DataColumn("Debt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._debtColumn)
            Me._credtColumn = New Global.System.Data.DataColumn("Credt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._credtColumn)
            Me._blncColumn = New Global.System.Data.DataColumn("Blnc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._blncColumn)
            Me._notsColumn = New Global.System.Data.DataColumn("Nots", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._notsColumn)
            Me._payTypColumn = New Global.System.Data.DataColumn("PayTyp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payTypColumn)
            Me._idColumn = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._strIdColumn = New Global.System.Data.DataColumn("StrID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._strIdColumn)
            Me._bankColumn = New Global.System.Data.DataColumn("Bank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._bankColumn)
            Me._datTxColumn.MaxLength = 10
            Me._datToColumn.Caption = "Dat"
            Me._datToTxColumn.Caption = "DatTx"
            Me._datToTxColumn.MaxLength = 10
            Me._notsColumn.MaxLength = 536870910
            Me._payTypColumn.MaxLength = 20
            Me._idColumn.ReadOnly = true
            Me._strIdColumn.ReadOnly = true
            Me._strIdColumn.MaxLength = 255
            Me._bankColumn.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewHrkaRow() As HrkaRow
            Return CType(Me.NewRow,HrkaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HrkaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HrkaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.HrkaRowChangedEvent) Is Nothing) Then
                RaiseEvent HrkaRowChanged(Me, New HrkaRowChangeEvent(CType(e.Row,HrkaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.HrkaRowChangingEvent) Is Nothing) Then
                RaiseEvent HrkaRowChanging(Me, New HrkaRowChangeEvent(CType(e.Row,HrkaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.HrkaRowDeletedEvent) Is Nothing) Then
                RaiseEvent HrkaRowDeleted(Me, New HrkaRowChangeEvent(CType(e.Row,HrkaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.HrkaRowDeletingEvent) Is Nothing) Then
                RaiseEvent HrkaRowDeleting(Me, New HrkaRowChangeEvent(CType(e.Row,HrkaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveHrkaRow(ByVal row As HrkaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As LeaseDataSet = New LeaseDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "HrkaDataTable"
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
    Partial Public Class ChrtAqrDataTable
        Inherits Global.System.Data.TypedTableBase(Of ChrtAqrRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _column2 As Global.System.Data.DataColumn
        
        Private _column3 As Global.System.Data.DataColumn
        
        Private _column4 As Global.System.Data.DataColumn
        
        Private _column5 As Global.System.Data.DataColumn
        
        Private _column6 As Global.System.Data.DataColumn
        
        Private _column7 As Global.System.Data.DataColumn
        
        Private _column8 As Global.System.Data.DataColumn
        
        Private _column9 As Global.System.Data.DataColumn
        
        Private _column10 As Global.System.Data.DataColumn
        
        Private _column11 As Global.System.Data.DataColumn
        
        Private _bankColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.StringTable.GetString(13030)
            Me.BeginInit
            Me.InitializeSchema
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
        
        Friend Sub InitializeColumns()
            Me._idColumn = MyBase.Columns("ID")
            Me._column2 = MyBase.Columns("Expr1")
            Me._column3 = MyBase.Columns("Expr2")
            Me._column4 = MyBase.Columns("TrgmDate")
            Me._bankColumn = MyBase.Columns("Bank")
        End Sub
        
        Private Sub InitializeSchema()
            Me._idColumn = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._column2 = New Global.System.Data.DataColumn("Expr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column2)
            Me._column3 = New Global.System.Data.DataColumn("Expr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column3)
            Me._column4 = New Global.System.Data.DataColumn("TrgmDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._column4)
            Me._bankColumn = New Global.System.Data.DataColumn("Bank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._bankColumn)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ChrtAqrRow(builder)
        End Function
    End Class
    
End Class
