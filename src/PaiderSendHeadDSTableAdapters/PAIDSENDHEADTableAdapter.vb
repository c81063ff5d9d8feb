Option Strict Off
Option Explicit On

Namespace PaiderSendHeadDSTableAdapters
    
    Partial Public Class PAIDSENDHEADTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first read of Adapter and shared by Fill and FillBySndBan, each of which puts
        ''' its own SelectCommand in place before filling.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Created on first read of Connection from the application setting, or replaced through
        ''' the setter; every command in the collection is pointed at this one connection.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Four commands built once on first use: 0 reads all rows, 1 reads the rows of one day
        ''' with a given TbCode and BtCode, 2 gets the largest SndBan, 3 gets the largest TuBan
        ''' within one SndBan.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Starts true, so each fill replaces the table's rows instead of adding to them.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Built on first use, so the adapter and its column mappings exist only once a
                ' fill needs them.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is assigned before the loop because reading CommandCollection may
                ' build the commands right now, and InitCommandCollection reads Me.Connection,
                ' which by then already returns the new value.
                Me._connection = value
                Dim i As Integer = 0
                ' Repoints each command already built, so the fills and both scalar queries run
                ' against the connection just set.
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
            ' Maps the result set the adapter names "Table" onto the PAIDSENDHEAD table, and maps
            ' each of the thirty selected columns to the column of the same name.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "PAIDSENDHEAD"
            tableMapping.ColumnMappings.Add("SndBan", "SndBan")
            tableMapping.ColumnMappings.Add("SndKaisu", "SndKaisu")
            tableMapping.ColumnMappings.Add("SndDay", "SndDay")
            tableMapping.ColumnMappings.Add("TuBan", "TuBan")
            tableMapping.ColumnMappings.Add("Ban", "Ban")
            tableMapping.ColumnMappings.Add("BtCode", "BtCode")
            tableMapping.ColumnMappings.Add("YosiCode", "YosiCode")
            tableMapping.ColumnMappings.Add("FuriKin", "FuriKin")
            tableMapping.ColumnMappings.Add("FuriKen", "FuriKen")
            tableMapping.ColumnMappings.Add("TorikumiDay", "TorikumiDay")
            tableMapping.ColumnMappings.Add("Gengo", "Gengo")
            tableMapping.ColumnMappings.Add("GenYear", "GenYear")
            tableMapping.ColumnMappings.Add("GenMonth", "GenMonth")
            tableMapping.ColumnMappings.Add("GenDay", "GenDay")
            tableMapping.ColumnMappings.Add("GenYobi", "GenYobi")
            tableMapping.ColumnMappings.Add("IraiDay", "IraiDay")
            tableMapping.ColumnMappings.Add("IGengo", "IGengo")
            tableMapping.ColumnMappings.Add("IGenYear", "IGenYear")
            tableMapping.ColumnMappings.Add("IGenMonth", "IGenMonth")
            tableMapping.ColumnMappings.Add("IGenDay", "IGenDay")
            tableMapping.ColumnMappings.Add("IGenYobi", "IGenYobi")
            tableMapping.ColumnMappings.Add("FX_CpCode", "FX_CpCode")
            tableMapping.ColumnMappings.Add("TbCode", "TbCode")
            tableMapping.ColumnMappings.Add("BK_Name", "BK_Name")
            tableMapping.ColumnMappings.Add("BL_Name", "BL_Name")
            tableMapping.ColumnMappings.Add("Y_Code", "Y_Code")
            tableMapping.ColumnMappings.Add("KozaNo", "KozaNo")
            tableMapping.ColumnMappings.Add("KozaKana", "KozaKana")
            tableMapping.ColumnMappings.Add("KozaName", "KozaName")
            tableMapping.ColumnMappings.Add("Fg_Saiso", "Fg_Saiso")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection is only configured here, not opened; the fills and the scalar queries
            ' open it when they run.
            Me._connection.ConnectionString = My.MySettings.Default.PaiderNewConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' A VB array is declared by its upper index, so (3) gives four slots, 0 to 3, one for
            ' each command below.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Reads every row, ordered by SndBan, then SndKaisu, then TuBan; the column list
            ' matches the mappings in InitAdapter.
            Me._commandCollection(0).CommandText = "SELECT SndBan, SndKaisu, SndDay, TuBan, Ban, BtCode, YosiCode, FuriKin, FuriKen," &
                " TorikumiDay, Gengo, GenYear, GenMonth, GenDay, GenYobi, IraiDay, IGengo, IGenYe" &
                "ar, IGenMonth, IGenDay, IGenYobi, FX_CpCode, TbCode, BK_Name, BL_Name, Y_Code, K" &
                "ozaNo, KozaKana, KozaName, Fg_Saiso FROM PAIDSENDHEAD ORDER BY SndBan, SndKaisu," &
                " TuBan"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' A DATEDIFF in days of 0 keeps rows whose SndDay falls on the same calendar day as
            ' @SndDay at any time of day, so a row stamped in the afternoon matches a parameter
            ' set to midnight of that day.
            Me._commandCollection(1).CommandText = "SELECT SndBan, SndKaisu, SndDay, TuBan, Ban, BtCode, YosiCode, FuriKin, FuriKen," &
                " TorikumiDay, Gengo, GenYear, GenMonth, GenDay, GenYobi, IraiDay, IGengo, IGenYe" &
                "ar, IGenMonth, IGenDay, IGenYobi, FX_CpCode, TbCode, BK_Name, BL_Name, Y_Code, K" &
                "ozaNo, KozaKana, KozaName, Fg_Saiso FROM PAIDSENDHEAD WHERE (DATEDIFF(day, SndDa" &
                "y, @SndDay) = 0) AND (TbCode = @TbCode) AND (BtCode = @BtCode) ORDER BY SndBan, " &
                "SndKaisu, TuBan"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' FillBySndBan sets these parameters by position, so their order here (SndDay, TbCode,
            ' BtCode) must stay in step with the indexes 0, 1 and 2 used there.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndDay", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SndDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Precision 2 and scale 0 declare TbCode as a whole number of up to two digits, 0 to
            ' 99; BtCode below has precision 1, so 0 to 9.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TbCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BtCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "BtCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' On an empty table MAX yields NULL, which MaxBanQuery returns as Nothing.
            Me._commandCollection(2).CommandText = "SELECT MAX(SndBan) FROM PAIDSENDHEAD"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            ' Yields NULL when no row has the given SndBan; precision 8 and scale 0 declare
            ' @SndBan as a whole number of up to eight digits.
            Me._commandCollection(3).CommandText = "SELECT MAX(TuBan) FROM PAIDSENDHEAD WHERE (SndBan = @SndBan)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "SndBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PaiderSendHeadDS.PAIDSENDHEADDataTable) As Integer
            ' The shared adapter keeps whichever SelectCommand was set last, so each fill method
            ' sets its own before it calls Fill.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill false, the rows fetched are added to those already in the
            ' table.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' SqlDataAdapter.Fill opens a closed connection for the length of the fill, closes it
            ' again afterwards, and returns the number of rows it added or refreshed.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySndBan(ByVal dataTable As PaiderSendHeadDS.PAIDSENDHEADDataTable, ByVal SndDay As Date, ByVal TbCode As Decimal, ByVal BtCode As Decimal) As Integer
            ' Picks rows by send day, TbCode and BtCode; no SndBan value takes part in the query.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(SndDay,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(TbCode,Decimal)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(BtCode,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function MaxBanQuery() As Object
            ' ExecuteScalar, unlike the adapter's Fill, does not open the connection itself, so
            ' this method opens it when needed.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' The Open flag is tested with And, so a connection whose state includes Open counts
            ' as open and is left as it is.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                ' Only a connection that was Closed before the call is closed again, so one the
                ' caller opened stays open; the Finally makes this happen even when the query
                ' throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' A NULL result comes back as DBNull and is returned as Nothing; otherwise the raw
            ' scalar is returned as an Object, which the caller has to convert.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function SndBanMaxQuery(ByVal SndBan As Decimal) As Object
            ' Uses the same open-and-close handling as MaxBanQuery, with the argument supplied as
            ' @SndBan.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(SndBan,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' Nothing when no row has that SndBan, because MAX then gives NULL; a SndBan whose
            ' rows have TuBan 1, 2 and 3 returns 3.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
    End Class
    
End Namespace
