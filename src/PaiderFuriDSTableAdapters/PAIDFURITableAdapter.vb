Option Strict Off
Option Explicit On

Namespace PaiderFuriDSTableAdapters
    
    Partial Public Class PAIDFURITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first use by InitAdapter, through the Adapter property; FillBy assigns its
        ''' select command on each call.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' One connection object is shared by every command in _commandCollection. It is built on
        ''' demand from application settings, or replaced through the Connection setter.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Holds a single query, at index 0, which FillBy uses. It is built lazily by
        ''' InitCommandCollection.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The default means each FillBy call empties the target table before loading new rows.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The adapter is built lazily, so it costs nothing until the first FillBy call.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' With no connection assigned yet, a default one is created from the configured
                ' connection string.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is assigned before CommandCollection is touched. If that access builds
                ' the commands, InitCommandCollection then reads this new connection instead of
                ' creating a default one.
                Me._connection = value
                Dim i As Integer = 0
                ' Every command that already exists is rebound, so queries run on the replacement
                ' connection rather than the old one.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name a data adapter gives its first result set. Mapping it to
            ' PAIDFURI routes the query's rows into that table, with each column kept under its
            ' own name.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "PAIDFURI"
            tableMapping.ColumnMappings.Add("Kubun", "Kubun")
            tableMapping.ColumnMappings.Add("Code", "Code")
            tableMapping.ColumnMappings.Add("Kana", "Kana")
            tableMapping.ColumnMappings.Add("Name", "Name")
            tableMapping.ColumnMappings.Add("Ubin", "Ubin")
            tableMapping.ColumnMappings.Add("Jyusyo", "Jyusyo")
            tableMapping.ColumnMappings.Add("Tel", "Tel")
            tableMapping.ColumnMappings.Add("Fax", "Fax")
            tableMapping.ColumnMappings.Add("BK_Code", "BK_Code")
            tableMapping.ColumnMappings.Add("BL_Code", "BL_Code")
            tableMapping.ColumnMappings.Add("Y_Code", "Y_Code")
            tableMapping.ColumnMappings.Add("KozaNo", "KozaNo")
            tableMapping.ColumnMappings.Add("KozaKana", "KozaKana")
            tableMapping.ColumnMappings.Add("KozaName", "KozaName")
            tableMapping.ColumnMappings.Add("KojyoKbn", "KojyoKbn")
            tableMapping.ColumnMappings.Add("KojyoKin", "KojyoKin")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' Only the connection string is set here. The connection stays closed, and Fill opens
            ' and closes it around each query.
            Me._connection.ConnectionString = My.MySettings.Default.PaiderNewConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' The array bound of 0 gives exactly one slot.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Rows are filtered to one Kubun value and returned in Code order.
            Me._commandCollection(0).CommandText = "SELECT Kubun, Code, Kana, Name, Ubin, Jyusyo, Tel, Fax, BK_Code, BL_Code, Y_Code" &
                ", KozaNo, KozaKana, KozaName, KojyoKbn, KojyoKin FROM PAIDFURI WHERE (Kubun = @K" &
                "ubun) ORDER BY Code"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' @Kubun is declared as an input decimal with precision 1 and scale 0, tied to the
            ' Kubun source column. FillBy overwrites its value before each run.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Kubun", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Kubun", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As PaiderFuriDS.PAIDFURIDataTable, ByVal Kubun As Decimal) As Integer
            ' The select command is assigned on every call, because the adapter is created without
            ' one.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' For example, FillBy(table, 2) runs the query with WHERE Kubun = 2.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Kubun,Decimal)
            ' When ClearBeforeFill is False, existing rows are kept and Fill merges the results
            ' into them. When it is True, dataTable must not be Nothing, or the Clear call fails.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Fill returns the number of rows it added or refreshed. If five PAIDFURI rows have
            ' Kubun 2, the call returns 5.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
