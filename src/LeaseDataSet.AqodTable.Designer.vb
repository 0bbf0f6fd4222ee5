Partial Class LeaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AqodDataTable
        Inherits Global.System.Data.TypedTableBase(Of AqodRow)
        
        Private _idColumn As Global.System.Data.DataColumn
        
        Private _aqarNameColumn As Global.System.Data.DataColumn
        
        Private _buildNameColumn As Global.System.Data.DataColumn
        
        Private _typeColumn As Global.System.Data.DataColumn
        
        Private _aqarNumberColumn As Global.System.Data.DataColumn
        
        Private _tabqColumn As Global.System.Data.DataColumn
        
        Private _addressColumn As Global.System.Data.DataColumn
        
        Private _typeAkdColumn As Global.System.Data.DataColumn
        
        Private _moagrColumn As Global.System.Data.DataColumn
        
        Private _akdNumberColumn As Global.System.Data.DataColumn
        
        Private _dateColumn As Global.System.Data.DataColumn
        
        Private _dateTextColumn As Global.System.Data.DataColumn
        
        Private _rentPriceColumn As Global.System.Data.DataColumn
        
        Private _questPriceColumn As Global.System.Data.DataColumn
        
        Private _taminMontColumn As Global.System.Data.DataColumn
        
        Private _zydaNsbaColumn As Global.System.Data.DataColumn
        
        Private _zydaYearColumn As Global.System.Data.DataColumn
        
        Private _aqarIdColumn As Global.System.Data.DataColumn
        
        Private _mainIdColumn As Global.System.Data.DataColumn
        
        Private _startEgarColumn As Global.System.Data.DataColumn
        
        Private _startEgarTextColumn As Global.System.Data.DataColumn
        
        Private _endEgarColumn As Global.System.Data.DataColumn
        
        Private _endEgarTextColumn As Global.System.Data.DataColumn
        
        Private _periodQuantityColumn As Global.System.Data.DataColumn
        
        Private _periodTypeColumn As Global.System.Data.DataColumn
        
        Private _electricityColumn As Global.System.Data.DataColumn
        
        Private _waterColumn As Global.System.Data.DataColumn
        
        Private _notesColumn As Global.System.Data.DataColumn
        
        Private _noteSelectionColumn As Global.System.Data.DataColumn
        
        Private _smsColumn As Global.System.Data.DataColumn
        
        Private _waColumn As Global.System.Data.DataColumn
        
        Private _agentMobileColumn As Global.System.Data.DataColumn
        
        Private _agentNameColumn As Global.System.Data.DataColumn
        
        Private _ownerMobileColumn As Global.System.Data.DataColumn
        
        Private _ownerNameColumn As Global.System.Data.DataColumn
        
        Private _strIdColumn As Global.System.Data.DataColumn
        
        Private _searchColumn As Global.System.Data.DataColumn
        
        Private _typeAkdTextColumn As Global.System.Data.DataColumn
        
        Private _moagrTextColumn As Global.System.Data.DataColumn
        
        Private _priceColumn As Global.System.Data.DataColumn
        
        Private _balanceColumn As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AqodRowDeleted As AqodRowChangeEventHandler
        
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.StringTable.GetString(4186)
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
        
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idColumn
            End Get
        End Property
        
        Public ReadOnly Property AqarNamColumn() As Global.System.Data.DataColumn
            Get
                Return Me._aqarNameColumn
            End Get
        End Property
        
        Public ReadOnly Property BuildNamColumn() As Global.System.Data.DataColumn
            Get
                Return Me._buildNameColumn
            End Get
        End Property
        
        Public ReadOnly Property TypColumn() As Global.System.Data.DataColumn
            Get
                Return Me._typeColumn
            End Get
        End Property
        
        Public ReadOnly Property AqarNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._aqarNumberColumn
            End Get
        End Property
        
        Public ReadOnly Property TabqColumn() As Global.System.Data.DataColumn
            Get
                Return Me._tabqColumn
            End Get
        End Property
        
        Public ReadOnly Property AdresColumn() As Global.System.Data.DataColumn
            Get
                Return Me._addressColumn
            End Get
        End Property
        
        Public ReadOnly Property TypAkdColumn() As Global.System.Data.DataColumn
            Get
                Return Me._typeAkdColumn
            End Get
        End Property
        
        Public ReadOnly Property MoagrColumn() As Global.System.Data.DataColumn
            Get
                Return Me._moagrColumn
            End Get
        End Property
        
        Public ReadOnly Property AkdNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._akdNumberColumn
            End Get
        End Property
        
        Public ReadOnly Property DatColumn() As Global.System.Data.DataColumn
            Get
                Return Me._dateColumn
            End Get
        End Property
        
        Public ReadOnly Property DatTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me._dateTextColumn
            End Get
        End Property
        
        Public ReadOnly Property PricEgarColumn() As Global.System.Data.DataColumn
            Get
                Return Me._rentPriceColumn
            End Get
        End Property
        
        Public ReadOnly Property PricQstColumn() As Global.System.Data.DataColumn
            Get
                Return Me._questPriceColumn
            End Get
        End Property
        
        Public ReadOnly Property TaminMontColumn() As Global.System.Data.DataColumn
            Get
                Return Me._taminMontColumn
            End Get
        End Property
        
        Public ReadOnly Property ZydaNsbaColumn() As Global.System.Data.DataColumn
            Get
                Return Me._zydaNsbaColumn
            End Get
        End Property
        
        Public ReadOnly Property ZydaYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me._zydaYearColumn
            End Get
        End Property
        
        Public ReadOnly Property ID_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me._aqarIdColumn
            End Get
        End Property
        
        Public ReadOnly Property ID_MColumn() As Global.System.Data.DataColumn
            Get
                Return Me._mainIdColumn
            End Get
        End Property
        
        Public ReadOnly Property StartEgarColumn() As Global.System.Data.DataColumn
            Get
                Return Me._startEgarColumn
            End Get
        End Property
        
        Public ReadOnly Property StartEgarTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me._startEgarTextColumn
            End Get
        End Property
        
        Public ReadOnly Property EndEgarColumn() As Global.System.Data.DataColumn
            Get
                Return Me._endEgarColumn
            End Get
        End Property
        
        Public ReadOnly Property EndEgarTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me._endEgarTextColumn
            End Get
        End Property
        
        Public ReadOnly Property PirodRqmColumn() As Global.System.Data.DataColumn
            Get
                Return Me._periodQuantityColumn
            End Get
        End Property
        
        Public Event AqodRowChanging As AqodRowChangeEventHandler
        
        Public Event AqodRowChanged As AqodRowChangeEventHandler
        
        Public Event AqodRowDeleting As AqodRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddAqodRow(ByVal row As AqodRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddAqodRow( _
                    ByVal AqarNam As String,  _
                    ByVal BuildNam As String,  _
                    ByVal Typ As String,  _
                    ByVal AqarNo As Integer,  _
                    ByVal Tabq As String,  _
                    ByVal Adres As String,  _
                    ByVal TypAkd As Integer,  _
                    ByVal Moagr As Boolean,  _
                    ByVal AkdNo As String,  _
                    ByVal Dat As Date,  _
                    ByVal DatTx As String,  _
                    ByVal PricEgar As Double,  _
                    ByVal PricQst As Double,  _
                    ByVal TaminMont As Double,  _
                    ByVal ZydaNsba As Double,  _
                    ByVal ZydaYear As Integer,  _
                    ByVal ID_A As Integer,  _
                    ByVal ID_M As Integer,  _
                    ByVal StartEgar As Date,  _
                    ByVal StartEgarTx As String,  _
                    ByVal EndEgar As Date,  _
                    ByVal EndEgarTx As String,  _
                    ByVal PirodRqm As Integer,  _
                    ByVal PirodTyp As String,  _
                    ByVal Elec3dad As String,  _
                    ByVal Watr3dad As String,  _
                    ByVal Nots As String,  _
                    ByVal NotSel As String,  _
                    ByVal Smss As Integer,  _
                    ByVal Wa As Integer,  _
                    ByVal AmelMobil As String,  _
                    ByVal AmelNam As String,  _
                    ByVal MalkMobil As String,  _
                    ByVal MalkNam As String,  _
                    ByVal StrID As String,  _
                    ByVal Srch As String,  _
                    ByVal TypAkdTx As String,  _
                    ByVal MoagrTx As String,  _
                    ByVal Pid As Double,  _
                    ByVal Blnc As Double) As AqodRow
            Dim rowAqodRow As AqodRow = CType(Me.NewRow,AqodRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, AqarNam, BuildNam, Typ, AqarNo, Tabq, Adres, TypAkd, Moagr, AkdNo, Dat, DatTx, PricEgar, PricQst, TaminMont, ZydaNsba, ZydaYear, ID_A, ID_M, StartEgar, StartEgarTx, EndEgar, EndEgarTx, PirodRqm, PirodTyp, Elec3dad, Watr3dad, Nots, NotSel, Smss, Wa, AmelMobil, AmelNam, MalkMobil, MalkNam, StrID, Srch, TypAkdTx, MoagrTx, Pid, Blnc}
            rowAqodRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAqodRow)
            Return rowAqodRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As AqodRow
            Return CType(Me.Rows.Find(New Object() {ID}),AqodRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AqodDataTable = CType(MyBase.Clone,AqodDataTable)
            cln.InitColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AqodDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitColumns()
            Me._idColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(1856))
            Me._aqarNameColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13230))
            Me._buildNameColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13248))
            Me._typeColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13268))
            Me._aqarNumberColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13278))
            Me._tabqColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13294))
            Me._addressColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13306))
            Me._typeAkdColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13320))
            Me._moagrColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13336))
            Me._akdNumberColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13350))
            Me._dateColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13364))
            Me._dateTextColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13374))
            Me._rentPriceColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13388))
            Me._questPriceColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13408))
            Me._taminMontColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13426))
            Me._zydaNsbaColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13448))
            Me._zydaYearColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13468))
            Me._aqarIdColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13488))
            Me._mainIdColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13500))
            Me._startEgarColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13512))
            Me._startEgarTextColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13534))
            Me._endEgarColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13560))
            Me._endEgarTextColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13578))
            Me._periodQuantityColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13600))
            Me._periodTypeColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13620))
            Me._electricityColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13640))
            Me._waterColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13660))
            Me._notesColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13680))
            Me._noteSelectionColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13692))
            Me._smsColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(1202))
            Me._waColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(1316))
            Me._agentMobileColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13708))
            Me._agentNameColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13730))
            Me._ownerMobileColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13748))
            Me._ownerNameColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13770))
            Me._strIdColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13788))
            Me._searchColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13802))
            Me._typeAkdTextColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13814))
            Me._moagrTextColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13834))
            Me._priceColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13852))
            Me._balanceColumn = MyBase.Columns(ResourceStrings.StringTable.GetString(13862))
        End Sub
        
    End Class
    
End Class
