Option Strict Off
Option Explicit On

Namespace PaiderNewDataSetTableAdapters
    
    Partial Public Class PAIDSENDMEISAITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Holds the SqlDataAdapter built on first use through Adapter. It keeps the table mapping
        ''' and the insert, update and delete commands for the life of this instance, while FillBy
        ''' and FillByOne each swap its SelectCommand.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' The one SqlConnection that every command in this class points at; it stays Nothing until
        ''' Connection is first read or assigned.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Five query commands, built together on first use by InitCommandCollection; each public
        ''' query method reaches its command by a fixed index, so reordering the array breaks them.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Only sets ClearBeforeFill; the adapter, connection and command array are built lazily
        ''' the first time one of their properties is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' With the default of True, each FillBy or FillByOne call replaces the table's rows
            ' instead of adding to them.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Builds the adapter on first read, so creating this component opens nothing and touches
        ''' no settings until a fill, update or connection assignment needs it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Reading creates a connection from the application settings if none exists. Assigning
        ''' pushes the new connection into every command already built, so all queries and the
        ''' adapter's update commands share it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is set before Adapter and CommandCollection are touched below, because
                ' building either of them reads Me.Connection; this order makes them pick up the
                ' new value instead of creating a second connection from settings.
                Me._connection = value
                ' Reading Adapter here builds it if needed, so its three change commands always
                ' exist and each check passes.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' The adapter's SelectCommand is not set separately because it is only ever one of
                ' these array entries, so this loop covers it too.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Builds all five commands on first read; the Connection setter also reads this, so
        ''' assigning a connection builds them as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Decides whether FillBy and FillByOne empty the table before loading; set it to False to
        ''' accumulate rows from several calls into one table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ''' <summary>
        ''' Configures the adapter that Update uses to write changed rows of the PAIDSENDMEISAI
        ''' table back to the database, plus the column mapping used when filling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' Result sets arrive under the default source name "Table"; this mapping routes them
            ' into the dataset table PAIDSENDMEISAI.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "PAIDSENDMEISAI"
            ' Every column maps to the same name on both sides, so a column renamed in the
            ' database or the dataset must be changed in both this mapping and the SQL strings
            ' below.
            tableMapping.ColumnMappings.Add("SndBan", "SndBan")
            tableMapping.ColumnMappings.Add("SndKaisu", "SndKaisu")
            tableMapping.ColumnMappings.Add("TuBan", "TuBan")
            tableMapping.ColumnMappings.Add("TuGyo", "TuGyo")
            tableMapping.ColumnMappings.Add("BK_Kana", "BK_Kana")
            tableMapping.ColumnMappings.Add("BK_Name", "BK_Name")
            tableMapping.ColumnMappings.Add("BL_Kana", "BL_Kana")
            tableMapping.ColumnMappings.Add("BL_Name", "BL_Name")
            tableMapping.ColumnMappings.Add("YCode", "YCode")
            tableMapping.ColumnMappings.Add("KozaNo", "KozaNo")
            tableMapping.ColumnMappings.Add("KozaKana", "KozaKana")
            tableMapping.ColumnMappings.Add("KozaName", "KozaName")
            tableMapping.ColumnMappings.Add("KCode", "KCode")
            tableMapping.ColumnMappings.Add("Fg_Tourok", "Fg_Tourok")
            tableMapping.ColumnMappings.Add("Trk_Code", "Trk_Code")
            tableMapping.ColumnMappings.Add("FuriKin", "FuriKin")
            tableMapping.ColumnMappings.Add("TkKubun", "TkKubun")
            tableMapping.ColumnMappings.Add("Fhoho", "Fhoho")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Rows marked Deleted are removed by matching the four columns SndBan, SndKaisu, TuBan
            ' and TuGyo against the values the row held when it was loaded, not its edited values.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [PAIDSENDMEISAI] WHERE (([SndBan] = @Original_SndBan) AND ([SndKaisu" &
                "] = @Original_SndKaisu) AND ([TuBan] = @Original_TuBan) AND ([TuGyo] = @Original" &
                "_TuGyo))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' The arguments are name, type, size, direction, precision, scale, source column, row
            ' version, null mapping, value and three schema names. Precision 8 with scale 0 allows
            ' whole numbers up to 99,999,999. DataRowVersion.Original reads the row's loaded
            ' value.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SndBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "SndBan", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SndKaisu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "SndKaisu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TuBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "TuBan", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TuGyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "TuGyo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Rows marked Added are inserted with all eighteen columns taken from their current
            ' values.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [PAIDSENDMEISAI] ([SndBan], [SndKaisu], [TuBan], [TuGyo], [BK_Kana]," &
                " [BK_Name], [BL_Kana], [BL_Name], [YCode], [KozaNo], [KozaKana], [KozaName], [KC" &
                "ode], [Fg_Tourok], [Trk_Code], [FuriKin], [TkKubun], [Fhoho]) VALUES (@SndBan, @" &
                "SndKaisu, @TuBan, @TuGyo, @BK_Kana, @BK_Name, @BL_Kana, @BL_Name, @YCode, @KozaN" &
                "o, @KozaKana, @KozaName, @KCode, @Fg_Tourok, @Trk_Code, @FuriKin, @TkKubun, @Fho" &
                "ho)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "SndBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndKaisu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "SndKaisu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "TuBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuGyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "TuGyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' VarChar parameters have size 0, so their length is taken from each value at
            ' execution rather than fixed here.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BK_Kana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BK_Kana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BK_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BK_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BL_Kana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BL_Kana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BL_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BL_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@YCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "YCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KozaNo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "KozaNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KozaKana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KozaKana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KozaName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KozaName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "KCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fg_Tourok", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Fg_Tourok", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trk_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Trk_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' FuriKin allows 12 digits with no decimal places, so values up to 999,999,999,999.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FuriKin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "FuriKin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TkKubun", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TkKubun", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fhoho", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Fhoho", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Rows marked Modified are written back by setting all eighteen columns, key columns
            ' included, to their current values. The row is located by its original key values, so
            ' a row whose key was edited is still found under its old key.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [PAIDSENDMEISAI] SET [SndBan] = @SndBan, [SndKaisu] = @SndKaisu, [TuBan] " &
                "= @TuBan, [TuGyo] = @TuGyo, [BK_Kana] = @BK_Kana, [BK_Name] = @BK_Name, [BL_Kana" &
                "] = @BL_Kana, [BL_Name] = @BL_Name, [YCode] = @YCode, [KozaNo] = @KozaNo, [KozaK" &
                "ana] = @KozaKana, [KozaName] = @KozaName, [KCode] = @KCode, [Fg_Tourok] = @Fg_To" &
                "urok, [Trk_Code] = @Trk_Code, [FuriKin] = @FuriKin, [TkKubun] = @TkKubun, [Fhoho" &
                "] = @Fhoho WHERE (([SndBan] = @Original_SndBan) AND ([SndKaisu] = @Original_SndK" &
                "aisu) AND ([TuBan] = @Original_TuBan) AND ([TuGyo] = @Original_TuGyo))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' These eighteen parameters feed the SET list from the row's current values; the four
            ' Original_ parameters at the end feed the WHERE clause.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "SndBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndKaisu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "SndKaisu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "TuBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuGyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "TuGyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BK_Kana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BK_Kana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BK_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BK_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BL_Kana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BL_Kana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BL_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BL_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@YCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "YCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KozaNo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "KozaNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KozaKana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KozaKana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KozaName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KozaName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "KCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fg_Tourok", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Fg_Tourok", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trk_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Trk_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FuriKin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "FuriKin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TkKubun", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TkKubun", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fhoho", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Fhoho", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Only the four key columns appear in the WHERE clause, so the update matches a row by
            ' key alone, whatever its other columns now hold in the database.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SndBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "SndBan", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SndKaisu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "SndKaisu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TuBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "TuBan", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TuGyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "TuGyo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Runs once, when Connection is first read without a value having been assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection string is read from settings only at this moment; changing the
            ' setting later does not affect an existing instance unless Connection is reassigned.
            Me._connection.ConnectionString = My.MySettings.Default.PaiderNewConnectionString
        End Sub
        
        ''' <summary>
        ''' The array bound 4 gives five slots, indices 0 to 4: two selects followed by three
        ''' deletes, each bound to the shared connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(4) {}
            ' Index 0 is used by FillBy: it returns all lines for one SndBan, SndKaisu and TuBan
            ' combination, sorted by TuGyo.
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT SndBan, SndKaisu, TuBan, TuGyo, BK_Kana, BK_Name, BL_Kana, BL_Name, YCode" &
                ", KozaNo, KozaKana, KozaName, KCode, Fg_Tourok, Trk_Code, FuriKin, TkKubun, Fhoh" &
                "o FROM PAIDSENDMEISAI WHERE (SndBan = @SndBan) AND (SndKaisu = @SndKaisu) AND (T" &
                "uBan = @TuBan) ORDER BY TuGyo"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Parameters are added in the order FillBy assigns them by position: SndBan, SndKaisu,
            ' then TuBan.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "SndBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndKaisu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "SndKaisu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "TuBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 1 is used by FillByOne: the same columns, narrowed to the single TuGyo line,
            ' with no ORDER BY.
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT SndBan, SndKaisu, TuBan, TuGyo, BK_Kana, BK_Name, BL_Kana, BL_Name, YCode" &
                ", KozaNo, KozaKana, KozaName, KCode, Fg_Tourok, Trk_Code, FuriKin, TkKubun, Fhoh" &
                "o FROM PAIDSENDMEISAI WHERE (SndBan = @SndBan) AND (SndKaisu = @SndKaisu) AND (T" &
                "uBan = @TuBan) AND (TuGyo = @TuGyo)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "SndBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndKaisu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "SndKaisu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "TuBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuGyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "TuGyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 2 is used by DeleteQuery and removes every TuGyo line under one SndBan,
            ' SndKaisu and TuBan combination.
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "DELETE FROM PAIDSENDMEISAI WHERE (SndBan = @SndBan) AND (SndKaisu = @SndKaisu) A" &
                "ND (TuBan = @TuBan)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "SndBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndKaisu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "SndKaisu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "TuBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 3 is used by DeleteQuerySndBan and removes every row with the given SndBan,
            ' whatever its SndKaisu, TuBan or TuGyo.
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "DELETE FROM PAIDSENDMEISAI WHERE (SndBan = @SndBan)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "SndBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 4 is used by DeleteQueryTuGyo and removes at most the one row matching all
            ' four key columns.
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "DELETE FROM PAIDSENDMEISAI WHERE (SndBan = @SndBan) AND (SndKaisu = @SndKaisu) A" &
                "ND (TuBan = @TuBan) AND (TuGyo = @TuGyo)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "SndBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndKaisu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "SndKaisu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "TuBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuGyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "TuGyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Loads into dataTable the rows for one SndBan, SndKaisu and TuBan combination, ordered by
        ''' TuGyo, and returns the number of rows the adapter loaded. A combination with no rows
        ''' returns 0 and, with ClearBeforeFill True, leaves the table empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As PaiderNewDataSet.PAIDSENDMEISAIDataTable, ByVal SndBan As Decimal, ByVal SndKaisu As Decimal, ByVal TuBan As Decimal) As Integer
            ' Assigning the select command changes the adapter's shared SelectCommand, which stays
            ' set to this query until another Fill method replaces it.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(SndBan,Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(SndKaisu,Decimal)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(TuBan,Decimal)
            ' Clearing happens before the query runs, so if the fill throws, the table is left
            ' empty rather than holding its old rows.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' SqlDataAdapter.Fill opens the connection itself when it is closed and closes it
            ' again afterwards, so no explicit open is needed here.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads the single line identified by all four key values; returns 1 when it exists and 0
        ''' when it does not.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOne(ByVal dataTable As PaiderNewDataSet.PAIDSENDMEISAIDataTable, ByVal SndBan As Decimal, ByVal SndKaisu As Decimal, ByVal TuBan As Decimal, ByVal TuGyo As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(SndBan,Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(SndKaisu,Decimal)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(TuBan,Decimal)
            ' The fourth parameter, TuGyo, exists only on command 1, which is why this method and
            ' FillBy cannot share a command.
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(TuGyo,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs command 2 directly against the database and returns the number of rows deleted; it
        ''' bypasses the DataTable, so rows already loaded for that combination stay in memory until
        ''' refilled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQuery(ByVal SndBan As Decimal, ByVal SndKaisu As Decimal, ByVal TuBan As Decimal) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = CType(SndBan,Decimal)
            command.Parameters(1).Value = CType(SndKaisu,Decimal)
            command.Parameters(2).Value = CType(TuBan,Decimal)
            ' The state is captured before opening so the Finally block can restore it: a
            ' connection the caller already opened stays open, and one opened here is closed
            ' again.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' ConnectionState is a flag set; for a Closed connection, 0 And 1 gives 0, which
            ' differs from Open, so the connection is opened.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' ExecuteNonQuery returns the count of affected rows; 0 means no row matched the
                ' three key values.
                returnValue = command.ExecuteNonQuery
            Finally
                ' The connection is closed even when the delete throws, but only when it was
                ' Closed on entry.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Deletes every line belonging to one SndBan across all its SndKaisu and TuBan values,
        ''' using the same open-and-restore handling as DeleteQuery, and returns the number of rows
        ''' removed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQuerySndBan(ByVal SndBan As Decimal) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(SndBan,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Deletes the one row identified by all four key values and returns 1 if it existed or 0
        ''' if not, with the same connection handling as DeleteQuery.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQueryTuGyo(ByVal SndBan As Decimal, ByVal SndKaisu As Decimal, ByVal TuBan As Decimal, ByVal TuGyo As Decimal) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
            command.Parameters(0).Value = CType(SndBan,Decimal)
            command.Parameters(1).Value = CType(SndKaisu,Decimal)
            command.Parameters(2).Value = CType(TuBan,Decimal)
            command.Parameters(3).Value = CType(TuGyo,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Writes every pending change in dataTable back to the database through the adapter's
        ''' insert, update and delete commands built in InitAdapter, and returns the total number of
        ''' rows affected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PaiderNewDataSet.PAIDSENDMEISAIDataTable) As Integer
            ' The adapter picks the command by each row's state: Added rows use the insert,
            ' Modified the update, and Deleted the delete. An update or delete that affects no
            ' rows raises a concurrency exception from the adapter.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
End Namespace
