Option Strict Off
Option Explicit On

Partial Public Class LeaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DofatDataTable
        Inherits Global.System.Data.TypedTableBase(Of DofatRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _akodEgarIdColumn As Global.System.Data.DataColumn
        
        Private _dofatNoColumn As Global.System.Data.DataColumn
        
        Private _datMnColumn As Global.System.Data.DataColumn
        
        Private _datMnTxColumn As Global.System.Data.DataColumn
        
        Private _datToColumn As Global.System.Data.DataColumn
        
        Private _datToTxColumn As Global.System.Data.DataColumn
        
        Private _monteColumn As Global.System.Data.DataColumn
        
        Private _paidColumn As Global.System.Data.DataColumn
        
        Private _msddColumn As Global.System.Data.DataColumn
        
        Private _sndDatColumn As Global.System.Data.DataColumn
        
        Private _sndDatTxColumn As Global.System.Data.DataColumn
        
        Private _sndNoColumn As Global.System.Data.DataColumn
        
        Private _notsColumn As Global.System.Data.DataColumn
        
        Private _wsfColumn As Global.System.Data.DataColumn
        
        Private _payTypColumn As Global.System.Data.DataColumn
        
        Private _bankColumn As Global.System.Data.DataColumn
        
        Private _baqyColumn As Global.System.Data.DataColumn
        
        Private _aqarNamColumn As Global.System.Data.DataColumn
        
        Private _typColumn As Global.System.Data.DataColumn
        
        Private _akdNoColumn As Global.System.Data.DataColumn
        
        Private _strIdColumn As Global.System.Data.DataColumn
        
        Private _smssColumn As Global.System.Data.DataColumn
        
        Private _waColumn As Global.System.Data.DataColumn
        
        Private _idAColumn As Global.System.Data.DataColumn
        
        Private _amelMobilColumn As Global.System.Data.DataColumn
        
        Private _amelNamColumn As Global.System.Data.DataColumn
        
        Private _malkMobilColumn As Global.System.Data.DataColumn
        
        Private _malkNamColumn As Global.System.Data.DataColumn
        
        Private _drqmColumn As Global.System.Data.DataColumn
        
        Private _buildNamColumn As Global.System.Data.DataColumn
        
        Private _aqarNoColumn As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.StringTable.GetString(12894)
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
        
        Public ReadOnly Property AqodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._akodEgarIdColumn
            End Get
        End Property
        
        Public Event DofatRowChanging As DofatRowChangeEventHandler
        
        Public Event DofatRowChanged As DofatRowChangeEventHandler
        
        Public Event DofatRowDeleting As DofatRowChangeEventHandler
        
        Public Event DofatRowDeleted As DofatRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDofatRow(ByVal row As DofatRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDofatRow(ByVal ID As Integer, ByVal parentAkodEgarRowByAqodAqod_Dof1 As AkodEgarRow, ByVal DofatNo As Integer, ByVal DatMn As Date, ByVal DatMnTx As String, ByVal DatTo As Date, ByVal DatToTx As String, ByVal Monte As Double, ByVal Paid As Decimal, ByVal Msdd As Boolean, ByVal SndDat As Date, ByVal SndDatTx As String, ByVal SndNo As Integer, ByVal Nots As String, ByVal Wsf As String, ByVal PayTyp As String, ByVal Bank As String, ByVal Baqy As Decimal, ByVal AqarNam As String, ByVal Typ As String, ByVal AkdNo As String, ByVal StrID As String, ByVal Smss As Integer, ByVal Wa As Integer, ByVal ID_A As Integer, ByVal AmelMobil As String, ByVal AmelNam As String, ByVal MalkMobil As String, ByVal MalkNam As String, ByVal DRqm As Integer, ByVal BuildNam As String, ByVal AqarNo As Integer) As DofatRow
            Dim rowDofatRow As DofatRow = CType(Me.NewRow,DofatRow)
            Dim columnValuesArray() As Object = New Object() {ID, Nothing, DofatNo, DatMn, DatMnTx, DatTo, DatToTx, Monte, Paid, Msdd, SndDat, SndDatTx, SndNo, Nots, Wsf, PayTyp, Bank, Baqy, AqarNam, Typ, AkdNo, StrID, Smss, Wa, ID_A, AmelMobil, AmelNam, MalkMobil, MalkNam, DRqm, BuildNam, AqarNo}
            If (Not (parentAkodEgarRowByAqodAqod_Dof1) Is Nothing) Then
                columnValuesArray(1) = parentAkodEgarRowByAqodAqod_Dof1(0)
            End If
            rowDofatRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDofatRow)
            Return rowDofatRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DofatDataTable = CType(MyBase.Clone,DofatDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return CType(New DofatDataTable,Global.System.Data.DataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me._idColumn = MyBase.Columns("ID")
            Me._akodEgarIdColumn = MyBase.Columns("AkodEgarID")
            Me._dofatNoColumn = MyBase.Columns("DofatNo")
            Me._datMnColumn = MyBase.Columns("DatMn")
            Me._datMnTxColumn = MyBase.Columns("DatMnTx")
            Me._datToColumn = MyBase.Columns("DatTo")
            Me._datToTxColumn = MyBase.Columns("DatToTx")
            Me._monteColumn = MyBase.Columns("Monte")
            Me._paidColumn = MyBase.Columns("Paid")
            Me._msddColumn = MyBase.Columns("Msdd")
            Me._sndDatColumn = MyBase.Columns("SndDat")
            Me._sndDatTxColumn = MyBase.Columns("SndDatTx")
            Me._sndNoColumn = MyBase.Columns("SndNo")
            Me._notsColumn = MyBase.Columns("Nots")
            Me._wsfColumn = MyBase.Columns("Wsf")
            Me._payTypColumn = MyBase.Columns("PayTyp")
            Me._bankColumn = MyBase.Columns("Bank")
            Me._baqyColumn = MyBase.Columns("Baqy")
            Me._aqarNamColumn = MyBase.Columns("AqarNam")
            Me._typColumn = MyBase.Columns("Typ")
            Me._akdNoColumn = MyBase.Columns("AkdNo")
            Me._strIdColumn = MyBase.Columns("StrID")
            Me._smssColumn = MyBase.Columns("Smss")
            Me._waColumn = MyBase.Columns("Wa")
            Me._idAColumn = MyBase.Columns("ID_A")
            Me._amelMobilColumn = MyBase.Columns("AmelMobil")
            Me._amelNamColumn = MyBase.Columns("AmelNam")
            Me._malkMobilColumn = MyBase.Columns("MalkMobil")
            Me._malkNamColumn = MyBase.Columns("MalkNam")
            Me._drqmColumn = MyBase.Columns("DRqm")
            Me._buildNamColumn = MyBase.Columns("BuildNam")
            Me._aqarNoColumn = MyBase.Columns("AqarNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me._idColumn = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idColumn)
            Me._akodEgarIdColumn = New Global.System.Data.DataColumn("AkodEgarID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._akodEgarIdColumn)
            Me._dofatNoColumn = New Global.System.Data.DataColumn("DofatNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dofatNoColumn)
            Me._datMnColumn = New Global.System.Data.DataColumn("DatMn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._datMnColumn)
            Me._datMnTxColumn = New Global.System.Data.DataColumn("DatMnTx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._datMnTxColumn)
            Me._datToColumn = New Global.System.Data.DataColumn("DatTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._datToColumn)
            Me._datToTxColumn = New Global.System.Data.DataColumn("DatToTx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._datToTxColumn)
            Me._monteColumn = New Global.System.Data.DataColumn("Monte", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._monteColumn)
            Me._paidColumn = New Global.System.Data.DataColumn("Paid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._paidColumn)
            Me._msddColumn = New Global.System.Data.DataColumn("Msdd", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._msddColumn)
            Me._sndDatColumn = New Global.System.Data.DataColumn("SndDat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sndDatColumn)
            Me._sndDatTxColumn = New Global.System.Data.DataColumn("SndDatTx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sndDatTxColumn)
            Me._sndNoColumn = New Global.System.Data.DataColumn("SndNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._sndNoColumn)
            Me._notsColumn = New Global.System.Data.DataColumn("Nots", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._notsColumn)
            Me._wsfColumn = New Global.System.Data.DataColumn("Wsf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._wsfColumn)
            Me._payTypColumn = New Global.System.Data.DataColumn("PayTyp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._payTypColumn)
            Me._bankColumn = New Global.System.Data.DataColumn("Bank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._bankColumn)
            Me._baqyColumn = New Global.System.Data.DataColumn("Baqy", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._baqyColumn)
            Me._aqarNamColumn = New Global.System.Data.DataColumn("AqarNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._aqarNamColumn)
            Me._typColumn = New Global.System.Data.DataColumn("Typ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typColumn)
            Me._akdNoColumn = New Global.System.Data.DataColumn("AkdNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._akdNoColumn)
            Me._strIdColumn = New Global.System.Data.DataColumn("StrID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._strIdColumn)
            Me._smssColumn = New Global.System.Data.DataColumn("Smss", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._smssColumn)
            Me._waColumn = New Global.System.Data.DataColumn("Wa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._waColumn)
            Me._idAColumn = New Global.System.Data.DataColumn("ID_A", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idAColumn)
            Me._amelMobilColumn = New Global.System.Data.DataColumn("AmelMobil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amelMobilColumn)
            Me._amelNamColumn = New Global.System.Data.DataColumn("AmelNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._amelNamColumn)
            Me._malkMobilColumn = New Global.System.Data.DataColumn("MalkMobil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._malkMobilColumn)
            Me._malkNamColumn = New Global.System.Data.DataColumn("MalkNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._malkNamColumn)
            Me._drqmColumn = New Global.System.Data.DataColumn("DRqm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._drqmColumn)
            Me._buildNamColumn = New Global.System.Data.DataColumn("BuildNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._buildNamColumn)
            Me._aqarNoColumn = New Global.System.Data.DataColumn("AqarNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._aqarNoColumn)
            Me._idColumn.AutoIncrementSeed = -1
            Me._idColumn.AutoIncrementStep = -1
            Me._datMnTxColumn.MaxLength = 10
            Me._datToTxColumn.MaxLength = 10
            Me._sndDatTxColumn.MaxLength = 10
            Me._notsColumn.MaxLength = 536870910
            Me._wsfColumn.MaxLength = 100
            Me._payTypColumn.MaxLength = 20
            Me._bankColumn.MaxLength = 200
            Me._aqarNamColumn.MaxLength = 255
            Me._typColumn.MaxLength = 80
            Me._akdNoColumn.MaxLength = 20
            Me._strIdColumn.ReadOnly = true
            Me._strIdColumn.MaxLength = 255
            Me._amelMobilColumn.MaxLength = 100
            Me._amelNamColumn.MaxLength = 255
            Me._malkMobilColumn.MaxLength = 100
            Me._malkNamColumn.MaxLength = 255
            Me._drqmColumn.ReadOnly = true
            Me._buildNamColumn.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDofatRow() As DofatRow
            Return CType(Me.NewRow,DofatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DofatRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DofatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DofatRowChanged(Me, New DofatRowChangeEvent(CType(e.Row,DofatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DofatRowChanging(Me, New DofatRowChangeEvent(CType(e.Row,DofatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DofatRowDeleted(Me, New DofatRowChangeEvent(CType(e.Row,DofatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DofatRowDeleting(Me, New DofatRowChangeEvent(CType(e.Row,DofatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDofatRow(ByVal row As DofatRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
