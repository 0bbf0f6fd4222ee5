Partial Public Class LeaseDataSet
    Inherits Global.System.Data.DataSet
    
    Private AqodTable As AqodDataTable
    
    Private AqodDofTable As Aqod_DofDataTable
    
    Private Dbany_DofatFalsTable As dbo_DofatFalsDataTable
    
    Private BrosTable As BrosDataTable
    
    Private CompanyTable As CompanyDataTable
    
    Private BrosNumTable As BrosNumDataTable
    
    Private DofatTable As DofatDataTable
    
    Private AkodEgarTable As AkodEgarDataTable
    
    Private SndKTable As SndKDataTable
    
    Private SndSTable As SndSDataTable
    
    Private SndKRepTable As SndK_RepDataTable
    
    Private StatMentTable As StatMentDataTable
    
    Private CustTable As CustDataTable
    
    Private ShrotTable As ShrotDataTable
    
    Private AlbumTable As AlbumDataTable
    
    Private HrkaTable As HrkaDataTable
    
    Private ChrtAqrTable As ChrtAqrDataTable
    
    Private DofChrtTable As DofChrtDataTable
    
    Private FirstTableRelation As Global.System.Data.DataRelation
    
    Private SecondTableRelation As Global.System.Data.DataRelation
    
    Private ThirdTableRelation As Global.System.Data.DataRelation
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        AddHandler MyBase.Tables.CollectionChanged, AddressOf Me.OnTablesCollectionChanged
        AddHandler MyBase.Relations.CollectionChanged, AddressOf Me.OnTablesCollectionChanged
        Me.EndInit
    End Sub
    
    Public ReadOnly Property Aqod() As AqodDataTable
        Get
            Return Me.AqodTable
        End Get
    End Property
    
    Public ReadOnly Property Aqod_Dof() As Aqod_DofDataTable
        Get
            Return Me.AqodDofTable
        End Get
    End Property
    
    Public ReadOnly Property dbo_DofatFals() As dbo_DofatFalsDataTable
        Get
            Return Me.Dbany_DofatFalsTable
        End Get
    End Property
    
    Public ReadOnly Property Bros() As BrosDataTable
        Get
            Return Me.BrosTable
        End Get
    End Property
    
    Public ReadOnly Property Company() As CompanyDataTable
        Get
            Return Me.CompanyTable
        End Get
    End Property
    
    Public ReadOnly Property BrosNum() As BrosNumDataTable
        Get
            Return Me.BrosNumTable
        End Get
    End Property
    
    Public ReadOnly Property Dofat() As DofatDataTable
        Get
            Return Me.DofatTable
        End Get
    End Property
    
    Public ReadOnly Property AkodEgar() As AkodEgarDataTable
        Get
            Return Me.AkodEgarTable
        End Get
    End Property
    
    Public ReadOnly Property SndK() As SndKDataTable
        Get
            Return Me.SndKTable
        End Get
    End Property
    
    Public ReadOnly Property SndS() As SndSDataTable
        Get
            Return Me.SndSTable
        End Get
    End Property
    
    Public ReadOnly Property SndK_Rep() As SndK_RepDataTable
        Get
            Return Me.SndKRepTable
        End Get
    End Property
    
    Public ReadOnly Property StatMent() As StatMentDataTable
        Get
            Return Me.StatMentTable
        End Get
    End Property
    
    Public ReadOnly Property Cust() As CustDataTable
        Get
            Return Me.CustTable
        End Get
    End Property
    
    Public ReadOnly Property Shrot() As ShrotDataTable
        Get
            Return Me.ShrotTable
        End Get
    End Property
    
    Public ReadOnly Property Album() As AlbumDataTable
        Get
            Return Me.AlbumTable
        End Get
    End Property
    
    Public ReadOnly Property Hrka() As HrkaDataTable
        Get
            Return Me.HrkaTable
        End Get
    End Property
    
    Public ReadOnly Property ChrtAqr() As ChrtAqrDataTable
        Get
            Return Me.ChrtAqrTable
        End Get
    End Property
    
    Public ReadOnly Property DofChrt() As DofChrtDataTable
        Get
            Return Me.DofChrtTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables(ResourceStrings.StringTable.GetString(4186))) Is Nothing) Then
                MyBase.Tables.Add(New AqodDataTable(ds.Tables(ResourceStrings.StringTable.GetString(4186))))
            End If
            If (Not (ds.Tables(ResourceStrings.StringTable.GetString(12808))) Is Nothing) Then
                MyBase.Tables.Add(New Aqod_DofDataTable(ds.Tables(ResourceStrings.StringTable.GetString(12808))))
            End If
            If (Not (ds.Tables(ResourceStrings.StringTable.GetString(12828))) Is Nothing) Then
                MyBase.Tables.Add(New dbo_DofatFalsDataTable(ds.Tables(ResourceStrings.StringTable.GetString(12828))))
            End If
            If (Not (ds.Tables(ResourceStrings.StringTable.GetString(308))) Is Nothing) Then
                MyBase.Tables.Add(New BrosDataTable(ds.Tables(ResourceStrings.StringTable.GetString(308))))
            End If
            If (Not (ds.Tables(ResourceStrings.StringTable.GetString(12858))) Is Nothing) Then
                MyBase.Tables.Add(New CompanyDataTable(ds.Tables(ResourceStrings.StringTable.GetString(12858))))
            End If
            If (Not (ds.Tables(ResourceStrings.StringTable.GetString(12876))) Is Nothing) Then
                MyBase.Tables.Add(New BrosNumDataTable(ds.Tables(ResourceStrings.StringTable.GetString(12876))))
            End If
            If (Not (ds.Tables(ResourceStrings.StringTable.GetString(12894))) Is Nothing) Then
                MyBase.Tables.Add(New DofatDataTable(ds.Tables(ResourceStrings.StringTable.GetString(12894))))
            End If
            If (Not (ds.Tables(ResourceStrings.StringTable.GetString(12908))) Is Nothing) Then
                MyBase.Tables.Add(New AkodEgarDataTable(ds.Tables(ResourceStrings.StringTable.GetString(12908))))
            End If
            If (Not (ds.Tables(ResourceStrings.StringTable.GetString(12928))) Is Nothing) Then
                MyBase.Tables.Add(New SndKDataTable(ds.Tables(ResourceStrings.StringTable.GetString(12928))))
            End If
            If (Not (ds.Tables(ResourceStrings.StringTable.GetString(12940))) Is Nothing) Then
                MyBase.Tables.Add(New SndSDataTable(ds.Tables(ResourceStrings.StringTable.GetString(12940))))
            End If
            If (Not (ds.Tables(ResourceStrings.StringTable.GetString(12952))) Is Nothing) Then
                MyBase.Tables.Add(New SndK_RepDataTable(ds.Tables(ResourceStrings.StringTable.GetString(12952))))
            End If
            If (Not (ds.Tables(ResourceStrings.StringTable.GetString(12972))) Is Nothing) Then
                MyBase.Tables.Add(New StatMentDataTable(ds.Tables(ResourceStrings.StringTable.GetString(12972))))
            End If
            If (Not (ds.Tables(ResourceStrings.StringTable.GetString(12992))) Is Nothing) Then
                MyBase.Tables.Add(New CustDataTable(ds.Tables(ResourceStrings.StringTable.GetString(12992))))
            End If
            If (Not (ds.Tables(ResourceStrings.StringTable.GetString(13004))) Is Nothing) Then
                MyBase.Tables.Add(New ShrotDataTable(ds.Tables(ResourceStrings.StringTable.GetString(13004))))
            End If
            If (Not (ds.Tables(ResourceStrings.StringTable.GetString(1526))) Is Nothing) Then
                MyBase.Tables.Add(New AlbumDataTable(ds.Tables(ResourceStrings.StringTable.GetString(1526))))
            End If
            If (Not (ds.Tables(ResourceStrings.StringTable.GetString(13018))) Is Nothing) Then
                MyBase.Tables.Add(New HrkaDataTable(ds.Tables(ResourceStrings.StringTable.GetString(13018))))
            End If
            If (Not (ds.Tables(ResourceStrings.StringTable.GetString(13030))) Is Nothing) Then
                MyBase.Tables.Add(New ChrtAqrDataTable(ds.Tables(ResourceStrings.StringTable.GetString(13030))))
            End If
            If (Not (ds.Tables(ResourceStrings.StringTable.GetString(13048))) Is Nothing) Then
                MyBase.Tables.Add(New DofChrtDataTable(ds.Tables(ResourceStrings.StringTable.GetString(13048))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Sub InitVars()
        Me.BindTables(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Sub BindTables(ByVal initTable As Boolean)
        Me.AqodTable = CType(MyBase.Tables(ResourceStrings.StringTable.GetString(4186)),AqodDataTable)
        If (initTable = true) Then
            If (Not (Me.AqodTable) Is Nothing) Then
                Me.AqodTable.InitColumns
            End If
        End If
        Me.AqodDofTable = CType(MyBase.Tables(ResourceStrings.StringTable.GetString(12808)),Aqod_DofDataTable)
        If (initTable = true) Then
            If (Not (Me.AqodDofTable) Is Nothing) Then
                Me.AqodDofTable.InitColumns
            End If
        End If
        Me.Dbany_DofatFalsTable = CType(MyBase.Tables(ResourceStrings.StringTable.GetString(12828)),dbo_DofatFalsDataTable)
        If (initTable = true) Then
            If (Not (Me.Dbany_DofatFalsTable) Is Nothing) Then
                Me.Dbany_DofatFalsTable.InitVars
            End If
        End If
        Me.BrosTable = CType(MyBase.Tables(ResourceStrings.StringTable.GetString(308)),BrosDataTable)
        If (initTable = true) Then
            If (Not (Me.BrosTable) Is Nothing) Then
                Me.BrosTable.InitVars
            End If
        End If
        Me.CompanyTable = CType(MyBase.Tables(ResourceStrings.StringTable.GetString(12858)),CompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.CompanyTable) Is Nothing) Then
                Me.CompanyTable.InitVars
            End If
        End If
        Me.BrosNumTable = CType(MyBase.Tables(ResourceStrings.StringTable.GetString(12876)),BrosNumDataTable)
        If (initTable = true) Then
            If (Not (Me.BrosNumTable) Is Nothing) Then
                Me.BrosNumTable.BindColumns
            End If
        End If
        Me.DofatTable = CType(MyBase.Tables(ResourceStrings.StringTable.GetString(12894)),DofatDataTable)
        If (initTable = true) Then
            If (Not (Me.DofatTable) Is Nothing) Then
                Me.DofatTable.InitVars
            End If
        End If
        Me.AkodEgarTable = CType(MyBase.Tables(ResourceStrings.StringTable.GetString(12908)),AkodEgarDataTable)
        If (initTable = true) Then
            If (Not (Me.AkodEgarTable) Is Nothing) Then
                Me.AkodEgarTable.InitVars
            End If
        End If
        Me.SndKTable = CType(MyBase.Tables(ResourceStrings.StringTable.GetString(12928)),SndKDataTable)
        If (initTable = true) Then
            If (Not (Me.SndKTable) Is Nothing) Then
                Me.SndKTable.InitColumns
            End If
        End If
        Me.SndSTable = CType(MyBase.Tables(ResourceStrings.StringTable.GetString(12940)),SndSDataTable)
        If (initTable = true) Then
            If (Not (Me.SndSTable) Is Nothing) Then
                Me.SndSTable.InitColumns
            End If
        End If
        Me.SndKRepTable = CType(MyBase.Tables(ResourceStrings.StringTable.GetString(12952)),SndK_RepDataTable)
        If (initTable = true) Then
            If (Not (Me.SndKRepTable) Is Nothing) Then
                Me.SndKRepTable.InitColumns
            End If
        End If
        Me.StatMentTable = CType(MyBase.Tables(ResourceStrings.StringTable.GetString(12972)),StatMentDataTable)
        If (initTable = true) Then
            If (Not (Me.StatMentTable) Is Nothing) Then
                Me.StatMentTable.BindColumns
            End If
        End If
        Me.CustTable = CType(MyBase.Tables(ResourceStrings.StringTable.GetString(12992)),CustDataTable)
        If (initTable = true) Then
            If (Not (Me.CustTable) Is Nothing) Then
                Me.CustTable.InitColumns
            End If
        End If
        Me.ShrotTable = CType(MyBase.Tables(ResourceStrings.StringTable.GetString(13004)),ShrotDataTable)
        If (initTable = true) Then
            If (Not (Me.ShrotTable) Is Nothing) Then
                Me.ShrotTable.InitializeColumns
            End If
        End If
        Me.AlbumTable = CType(MyBase.Tables(ResourceStrings.StringTable.GetString(1526)),AlbumDataTable)
        If (initTable = true) Then
            If (Not (Me.AlbumTable) Is Nothing) Then
                Me.AlbumTable.BindColumns
            End If
        End If
        Me.HrkaTable = CType(MyBase.Tables(ResourceStrings.StringTable.GetString(13018)),HrkaDataTable)
        If (initTable = true) Then
            If (Not (Me.HrkaTable) Is Nothing) Then
                Me.HrkaTable.InitColumns
            End If
        End If
        Me.ChrtAqrTable = CType(MyBase.Tables(ResourceStrings.StringTable.GetString(13030)),ChrtAqrDataTable)
        If (initTable = true) Then
            If (Not (Me.ChrtAqrTable) Is Nothing) Then
                Me.ChrtAqrTable.InitializeColumns
            End If
        End If
        Me.DofChrtTable = CType(MyBase.Tables(ResourceStrings.StringTable.GetString(13048)),DofChrtDataTable)
        If (initTable = true) Then
            If (Not (Me.DofChrtTable) Is Nothing) Then
                Me.DofChrtTable.InitVars
            End If
        End If
        Me.FirstTableRelation = Me.Relations(ResourceStrings.StringTable.GetString(13066))
        Me.SecondTableRelation = Me.Relations(ResourceStrings.StringTable.GetString(13096))
        Me.ThirdTableRelation = Me.Relations(ResourceStrings.StringTable.GetString(13124))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = ResourceStrings.StringTable.GetString(1564)
        Me.Prefix = ""
        Me.Namespace = ResourceStrings.StringTable.GetString(13154)
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.AqodTable = New AqodDataTable()
        MyBase.Tables.Add(Me.AqodTable)
        Me.AqodDofTable = New Aqod_DofDataTable()
        MyBase.Tables.Add(Me.AqodDofTable)
        Me.Dbany_DofatFalsTable = New dbo_DofatFalsDataTable()
        MyBase.Tables.Add(Me.Dbany_DofatFalsTable)
        Me.BrosTable = New BrosDataTable()
        MyBase.Tables.Add(Me.BrosTable)
        Me.CompanyTable = New CompanyDataTable()
        MyBase.Tables.Add(Me.CompanyTable)
        Me.BrosNumTable = New BrosNumDataTable()
        MyBase.Tables.Add(Me.BrosNumTable)
        Me.DofatTable = New DofatDataTable()
        MyBase.Tables.Add(Me.DofatTable)
        Me.AkodEgarTable = New AkodEgarDataTable()
        MyBase.Tables.Add(Me.AkodEgarTable)
        Me.SndKTable = New SndKDataTable()
        MyBase.Tables.Add(Me.SndKTable)
        Me.SndSTable = New SndSDataTable()
        MyBase.Tables.Add(Me.SndSTable)
        Me.SndKRepTable = New SndK_RepDataTable()
        MyBase.Tables.Add(Me.SndKRepTable)
        Me.StatMentTable = New StatMentDataTable()
        MyBase.Tables.Add(Me.StatMentTable)
        Me.CustTable = New CustDataTable()
        MyBase.Tables.Add(Me.CustTable)
        Me.ShrotTable = New ShrotDataTable()
        MyBase.Tables.Add(Me.ShrotTable)
        Me.AlbumTable = New AlbumDataTable()
        MyBase.Tables.Add(Me.AlbumTable)
        Me.HrkaTable = New HrkaDataTable()
        MyBase.Tables.Add(Me.HrkaTable)
        Me.ChrtAqrTable = New ChrtAqrDataTable()
        MyBase.Tables.Add(Me.ChrtAqrTable)
        Me.DofChrtTable = New DofChrtDataTable()
        MyBase.Tables.Add(Me.DofChrtTable)
        Me.FirstTableRelation = New Global.System.Data.DataRelation(ResourceStrings.StringTable.GetString(13066), New Global.System.Data.DataColumn() {Me.AkodEgarTable.IDColumn}, New Global.System.Data.DataColumn() {Me.DofatTable.AqodIDColumn}, false)
        Me.Relations.Add(Me.FirstTableRelation)
        Me.SecondTableRelation = New Global.System.Data.DataRelation(ResourceStrings.StringTable.GetString(13096), New Global.System.Data.DataColumn() {Me.AqodTable.IDColumn}, New Global.System.Data.DataColumn() {Me.AqodDofTable.AqodIDColumn}, false)
        Me.Relations.Add(Me.SecondTableRelation)
        Me.ThirdTableRelation = New Global.System.Data.DataRelation(ResourceStrings.StringTable.GetString(13124), New Global.System.Data.DataColumn() {Me.AkodEgarTable.IDColumn}, New Global.System.Data.DataColumn() {Me.AqodDofTable.AqodIDColumn}, false)
        Me.Relations.Add(Me.ThirdTableRelation)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeAqodTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeAqodDofTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDofatFalsTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBrosTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCompanyTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBrosNumTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDofatTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeAkodEgarTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSndKTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSndSTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeSndKRepTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeStatMentTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCustTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeShrotTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeAlbumTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeHrkaTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeChrtAqrTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDofChrtTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub OnTablesCollectionChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As LeaseDataSet = New LeaseDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
