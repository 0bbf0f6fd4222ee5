Option Strict Off
Option Explicit On

Partial Public Class LeaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DofChrtDataTable
        Inherits Global.System.Data.TypedTableBase(Of DofChrtRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.StringTable.GetString(13048)
            Me.BeginInit
            Me.InitClass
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
        
        Friend Sub InitVars()
            ' No column of this table is kept in a field, so there is nothing to rebind.
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Expr1", GetType(String))
            MyBase.Columns.Add("Expr2", GetType(String))
            MyBase.Columns.Add("TrgmDate", GetType(Date))
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DofChrtRow(builder)
        End Function
        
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
            attribute2.FixedValue = "DofChrtDataTable"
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
    
    Partial Public Class BrosDataTable
        Inherits Global.System.Data.TypedTableBase(Of BrosRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.StringTable.GetString(308)
            Me.BeginInit
            Me.InitClass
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
        
        Friend Sub InitVars()
            ' No column of this table is kept in a field, so there is nothing to rebind.
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("BrosNo", GetType(String))
            MyBase.Columns.Add("BrosNam", GetType(String))
            MyBase.Columns.Add("BrosUb", GetType(String))
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BrosRow(builder)
        End Function
    End Class
    
    Partial Public Class BrosNumDataTable
        Inherits Global.System.Data.TypedTableBase(Of BrosNumRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.StringTable.GetString(12876)
            Me.BeginInit
            Me.InitClass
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
        
        Friend Sub BindColumns()
            ' No column of this table is kept in a field, so there is nothing to rebind.
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BrosNumRow(builder)
        End Function
    End Class
    
    Partial Public Class AkodEgarDataTable
        Inherits Global.System.Data.TypedTableBase(Of AkodEgarRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.StringTable.GetString(12908)
            Me.BeginInit
            Me.InitClass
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
        
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns("ID")
        End Sub
        
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            MyBase.Columns.Add("typ", GetType(String))
            MyBase.Columns.Add("AqarNam", GetType(String))
            MyBase.Columns.Add("AkdNo", GetType(String))
            MyBase.Columns.Add("PricEgar", GetType(Double))
            MyBase.Columns.Add("Pid", GetType(Double))
            MyBase.Columns.Add("Blnc", GetType(Double))
            MyBase.Columns.Add("StartEgar", GetType(Date))
            MyBase.Columns.Add("StartEgarTx", GetType(String))
            MyBase.Columns.Add("EndEgar", GetType(Date))
            MyBase.Columns.Add("EndEgarTx", GetType(String))
            MyBase.Columns.Add("DRqm", GetType(Integer))
            MyBase.Columns.Add("AmelMobil", GetType(String))
            MyBase.Columns.Add("AmelNam", GetType(String))
            MyBase.Columns.Add("MalkMobil", GetType(String))
            MyBase.Columns.Add("MalkNam", GetType(String))
            MyBase.Columns.Add("StrID", GetType(String))
        End Sub
        
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idColumn
            End Get
        End Property
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AkodEgarRow(builder)
        End Function
    End Class
    
    Partial Public Class SndSDataTable
        Inherits Global.System.Data.TypedTableBase(Of SndSRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.StringTable.GetString(12940)
            Me.BeginInit
            Me.InitClass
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
            ' No column of this table is kept in a field, so there is nothing to rebind.
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("Snd_ID", GetType(Integer))
            MyBase.Columns.Add("SndNo", GetType(Integer))
            MyBase.Columns.Add("SndDate", GetType(Date))
            MyBase.Columns.Add("Mont", GetType(Double))
            MyBase.Columns.Add("AqarID", GetType(Integer))
            MyBase.Columns.Add("AqarNam", GetType(String))
            MyBase.Columns.Add("ID_C", GetType(Integer))
            MyBase.Columns.Add("CustNam", GetType(String))
            MyBase.Columns.Add("Mobil", GetType(String))
            MyBase.Columns.Add("PayTyp", GetType(String))
            MyBase.Columns.Add("Bank", GetType(String))
            MyBase.Columns.Add("Nots", GetType(String))
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SndSRow(builder)
        End Function
    End Class
    
    Partial Public Class AlbumDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlbumRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.StringTable.GetString(1526)
            Me.BeginInit
            Me.InitClass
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
        
        Friend Sub BindColumns()
            ' No column of this table is kept in a field, so there is nothing to rebind.
        End Sub
        
        Private Sub InitClass()
            MyBase.Columns.Add("ID", GetType(Integer))
            MyBase.Columns.Add("CustID", GetType(Integer))
            MyBase.Columns.Add("AqarID", GetType(Integer))
            MyBase.Columns.Add("NamFile", GetType(String))
            MyBase.Columns.Add("PicFile", GetType(String))
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AlbumRow(builder)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AqodRow
        Inherits Global.System.Data.DataRow
        
        Private _aqodTable As AqodDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._aqodTable = CType(Me.Table,AqodDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me._aqodTable.IDColumn),Integer)
            End Get
            Set
                Me(Me._aqodTable.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PropertyName() As String
            Get
                Try 
                    Return CType(Me(Me._aqodTable.AqarNamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.AqarNamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BuildNam() As String
            Get
                Try 
                    Return CType(Me(Me._aqodTable.BuildNamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.BuildNamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Kind() As String
            Get
                Try 
                    Return CType(Me(Me._aqodTable.TypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.TypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PropertyNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me._aqodTable.AqarNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.AqarNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tabq() As String
            Get
                Try 
                    Return CType(Me(Me._aqodTable.TabqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.TabqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Adres() As String
            Get
                Try 
                    Return CType(Me(Me._aqodTable.AdresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.AdresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KindCode() As Integer
            Get
                Try 
                    Return CType(Me(Me._aqodTable.TypAkdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.TypAkdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Moagr() As Boolean
            Get
                Try 
                    Return CType(Me(Me._aqodTable.MoagrColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.MoagrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ContractNumber() As String
            Get
                Try 
                    Return CType(Me(Me._aqodTable.AkdNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.AkdNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property [Date]() As Date
            Get
                Try 
                    Return CType(Me(Me._aqodTable.DatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.DatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DateText() As String
            Get
                Try 
                    Return CType(Me(Me._aqodTable.DatTxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.DatTxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PricEgar() As Double
            Get
                Try 
                    Return CType(Me(Me._aqodTable.PricEgarColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.PricEgarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PricQst() As Double
            Get
                Try 
                    Return CType(Me(Me._aqodTable.PricQstColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.PricQstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TaminMont() As Double
            Get
                Try 
                    Return CType(Me(Me._aqodTable.TaminMontColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.TaminMontColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ZydaNsba() As Double
            Get
                Try 
                    Return CType(Me(Me._aqodTable.ZydaNsbaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.ZydaNsbaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ZydaYear() As Integer
            Get
                Try 
                    Return CType(Me(Me._aqodTable.ZydaYearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.ZydaYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SecondaryId() As Integer
            Get
                Try 
                    Return CType(Me(Me._aqodTable.ID_AColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.ID_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MasterId() As Integer
            Get
                Try 
                    Return CType(Me(Me._aqodTable.ID_MColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.ID_MColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StartEgar() As Date
            Get
                Try 
                    Return CType(Me(Me._aqodTable.StartEgarColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.StartEgarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StartEgarTx() As String
            Get
                Try 
                    Return CType(Me(Me._aqodTable.StartEgarTxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.StartEgarTxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EndEgar() As Date
            Get
                Try 
                    Return CType(Me(Me._aqodTable.EndEgarColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.EndEgarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EndEgarTx() As String
            Get
                Try 
                    Return CType(Me(Me._aqodTable.EndEgarTxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.EndEgarTxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PirodRqm() As Integer
            Get
                Try 
                    Return CType(Me(Me._aqodTable.PirodRqmColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("???? ??????? ?????.", e)
                End Try
            End Get
            Set
                Me(Me._aqodTable.PirodRqmColumn) = value
            End Set
        End Property
        
    End Class
    
    Partial Public Class Aqod_DofRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class dbo_DofatFalsRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class BrosRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class CompanyRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class BrosNumRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class DofatRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class AkodEgarRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class SndKRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class SndSRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class SndK_RepRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class StatMentRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class CustRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class ShrotRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class AlbumRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class HrkaRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class ChrtAqrRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class DofChrtRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Public Delegate Sub AqodRowChangeEventHandler(ByVal sender As Object, ByVal e As AqodRowChangeEvent)
    
    Public Class AqodRowChangeEvent
        Inherits Global.System.EventArgs
        
        Public Sub New(ByVal row As AqodRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub
        
        Public ReadOnly Property Row As AqodRow
        
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
    End Class
    
    Public Delegate Sub Aqod_DofRowChangeEventHandler(ByVal sender As Object, ByVal e As Aqod_DofRowChangeEvent)
    
    Public Class Aqod_DofRowChangeEvent
        Inherits Global.System.EventArgs
        
        Public Sub New(ByVal row As Aqod_DofRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub
        
        Public ReadOnly Property Row As Aqod_DofRow
        
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
    End Class
    
    Public Delegate Sub dbo_DofatFalsRowChangeEventHandler(ByVal sender As Object, ByVal e As dbo_DofatFalsRowChangeEvent)
    
    Public Class dbo_DofatFalsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Public Sub New(ByVal row As dbo_DofatFalsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub
        
        Public ReadOnly Property Row As dbo_DofatFalsRow
        
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
    End Class
    
    Public Delegate Sub CompanyRowChangeEventHandler(ByVal sender As Object, ByVal e As CompanyRowChangeEvent)
    
    Public Class CompanyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Public Sub New(ByVal row As CompanyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub
        
        Public ReadOnly Property Row As CompanyRow
        
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
    End Class
    
    Public Delegate Sub DofatRowChangeEventHandler(ByVal sender As Object, ByVal e As DofatRowChangeEvent)
    
    Public Class DofatRowChangeEvent
        Inherits Global.System.EventArgs
        
        Public Sub New(ByVal row As DofatRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub
        
        Public ReadOnly Property Row As DofatRow
        
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
    End Class
    
    Public Delegate Sub SndKRowChangeEventHandler(ByVal sender As Object, ByVal e As SndKRowChangeEvent)
    
    Public Class SndKRowChangeEvent
        Inherits Global.System.EventArgs
        
        Public Sub New(ByVal row As SndKRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub
        
        Public ReadOnly Property Row As SndKRow
        
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
    End Class
    
    Public Delegate Sub SndK_RepRowChangeEventHandler(ByVal sender As Object, ByVal e As SndK_RepRowChangeEvent)
    
    Public Class SndK_RepRowChangeEvent
        Inherits Global.System.EventArgs
        
        Public Sub New(ByVal row As SndK_RepRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub
        
        Public ReadOnly Property Row As SndK_RepRow
        
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
    End Class
    
    Public Delegate Sub CustRowChangeEventHandler(ByVal sender As Object, ByVal e As CustRowChangeEvent)
    
    Public Class CustRowChangeEvent
        Inherits Global.System.EventArgs
        
        Public Sub New(ByVal row As CustRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub
        
        Public ReadOnly Property Row As CustRow
        
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
    End Class
    
    Public Delegate Sub ShrotRowChangeEventHandler(ByVal sender As Object, ByVal e As ShrotRowChangeEvent)
    
    Public Class ShrotRowChangeEvent
        Inherits Global.System.EventArgs
        
        Public Sub New(ByVal row As ShrotRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub
        
        Public ReadOnly Property Row As ShrotRow
        
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
    End Class
    
    Public Delegate Sub HrkaRowChangeEventHandler(ByVal sender As Object, ByVal e As HrkaRowChangeEvent)
    
    Public Class HrkaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Public Sub New(ByVal row As HrkaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.Row = row
            Me.Action = action
        End Sub
        
        Public ReadOnly Property Row As HrkaRow
        
        Public ReadOnly Property Action As Global.System.Data.DataRowAction
    End Class
    
End Class
