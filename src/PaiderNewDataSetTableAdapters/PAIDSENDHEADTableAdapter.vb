Option Strict Off
Option Explicit On

Namespace PaiderNewDataSetTableAdapters
    
    Partial Public Class PAIDSENDHEADTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created by InitAdapter on first use. It carries the key-based insert, update and delete
        ''' commands used by Update, and takes whichever select command FillByOne or FillByYosiCode
        ''' last assigned.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' One connection shared by the adapter's commands and the four query commands. It is
        ''' created from settings or assigned through Connection.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Four query commands at fixed indexes: 0 selects by the three-part key, 1 selects by
        ''' YosiCode, 2 deletes by the key plus a same-day SndDay check, and 3 deletes every row
        ''' with a given SndBan. The methods below depend on these exact positions.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Backing value for ClearBeforeFill, read by both fill methods.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The True default means FillByOne and FillByYosiCode replace the table's contents
            ' unless the caller switches this off.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Creating the adapter also creates its insert, update and delete commands, and reads
        ''' Connection, which may in turn create the connection.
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
        ''' The getter builds a connection from the PaiderNewConnectionString setting on first read.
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
                ' Assigned before anything else. When the adapter or command array is built later
                ' in this setter, the lazy initialisers see this new connection through the
                ' getter.
                Me._connection = value
                ' Touching Me.Adapter builds the adapter if needed, and InitAdapter always creates
                ' these three commands.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' The select and delete queries must move to the new connection too, because the
                ' fill and delete methods run them directly rather than through the adapter's own
                ' commands.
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
        ''' Built once on first read. The parameter values that the fill and delete methods write
        ''' into these shared commands remain until the next call overwrites them.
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
        ''' With True, the target table is cleared before every fill. With False, rows from several
        ''' calls accumulate, for example FillByYosiCode for two different codes in turn. Rows with
        ''' a key already present are merged only if the typed table declares a primary key.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            ' The table mapping below lists all 30 columns under their own names, so the SELECT
            ' column names must keep matching these entries.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the default name DataAdapter.Fill gives the first result set. Mapping it
            ' here lets Fill and Update target the PAIDSENDHEAD table of the typed data set.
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
            ' The delete command runs for rows marked Deleted during Update.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Rows are identified by SndBan, SndKaisu and TuBan together. No other column takes
            ' part, so the delete goes through regardless of what the other 27 columns hold in the
            ' database.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [PAIDSENDHEAD] WHERE (([SndBan] = @Original_SndBan) AND ([SndKaisu] " &
                "= @Original_SndKaisu) AND ([TuBan] = @Original_TuBan))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Key parameters use DataRowVersion.Original, so a row whose key was edited before
            ' deletion is still found under the key it was loaded with. SndBan is declared
            ' decimal(8,0), which allows whole numbers up to 99999999.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SndBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "SndBan", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' SndKaisu is declared decimal(3,0), which allows 0 to 999.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SndKaisu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "SndKaisu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' TuBan is declared decimal(6,0), which allows whole numbers up to 999999.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TuBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "TuBan", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The insert command runs for rows marked Added. It writes every column, so a null
            ' column in the row is sent as NULL.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [PAIDSENDHEAD] ([SndBan], [SndKaisu], [SndDay], [TuBan], [Ban], [BtC" &
                "ode], [YosiCode], [FuriKin], [FuriKen], [TorikumiDay], [Gengo], [GenYear], [GenM" &
                "onth], [GenDay], [GenYobi], [IraiDay], [IGengo], [IGenYear], [IGenMonth], [IGenD" &
                "ay], [IGenYobi], [FX_CpCode], [TbCode], [BK_Name], [BL_Name], [Y_Code], [KozaNo]" &
                ", [KozaKana], [KozaName], [Fg_Saiso]) VALUES (@SndBan, @SndKaisu, @SndDay, @TuBa" &
                "n, @Ban, @BtCode, @YosiCode, @FuriKin, @FuriKen, @TorikumiDay, @Gengo, @GenYear," &
                " @GenMonth, @GenDay, @GenYobi, @IraiDay, @IGengo, @IGenYear, @IGenMonth, @IGenDa" &
                "y, @IGenYobi, @FX_CpCode, @TbCode, @BK_Name, @BL_Name, @Y_Code, @KozaNo, @KozaKa" &
                "na, @KozaName, @Fg_Saiso)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Parameters are added in the same order as the placeholders in the VALUES list and
            ' bound by name to their source columns. Each uses the Current row version.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "SndBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndKaisu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "SndKaisu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' DateTime parameters carry the full date and time held in the row.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndDay", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SndDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "TuBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ban", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Ban", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Declared decimal(1,0), so this column takes a single digit, 0 to 9. Y_Code and
            ' Fg_Saiso below use the same width.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BtCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "BtCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Declared decimal(4,0), which allows whole numbers up to 9999. GenYear and IGenYear
            ' use the same width.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@YosiCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "YosiCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Declared decimal(12,0), the widest number in this table, which holds up to
            ' 999999999999.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FuriKin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "FuriKin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Declared decimal(9,0), which holds up to 999999999.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FuriKen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "FuriKen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TorikumiDay", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TorikumiDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' VarChar parameters with size 0 take their length from each value sent.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Gengo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Gengo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GenYear", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "GenYear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Declared decimal(2,0), which allows 0 to 99. GenDay, the IGen month and day pairs,
            ' and TbCode use the same width.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GenMonth", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "GenMonth", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GenDay", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "GenDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GenYobi", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GenYobi", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IraiDay", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IraiDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IGengo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IGengo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IGenYear", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "IGenYear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IGenMonth", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "IGenMonth", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IGenDay", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "IGenDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IGenYobi", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IGenYobi", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FX_CpCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FX_CpCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TbCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BK_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BK_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BL_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BL_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Y_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Y_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Declared decimal(8,0), the same width as SndBan.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KozaNo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "KozaNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KozaKana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KozaKana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KozaName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KozaName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fg_Saiso", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Fg_Saiso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The update command runs for rows marked Modified during Update. It rewrites all 30
            ' columns from the row's current values.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The three key columns appear both in SET, with current values, and in WHERE, with
            ' original values. A row loaded with TuBan 10 and edited to 11 therefore runs SET
            ' TuBan = 11 WHERE TuBan = 10, together with its SndBan and SndKaisu.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [PAIDSENDHEAD] SET [SndBan] = @SndBan, [SndKaisu] = @SndKaisu, [SndDay] =" &
                " @SndDay, [TuBan] = @TuBan, [Ban] = @Ban, [BtCode] = @BtCode, [YosiCode] = @Yosi" &
                "Code, [FuriKin] = @FuriKin, [FuriKen] = @FuriKen, [TorikumiDay] = @TorikumiDay, " &
                "[Gengo] = @Gengo, [GenYear] = @GenYear, [GenMonth] = @GenMonth, [GenDay] = @GenD" &
                "ay, [GenYobi] = @GenYobi, [IraiDay] = @IraiDay, [IGengo] = @IGengo, [IGenYear] =" &
                " @IGenYear, [IGenMonth] = @IGenMonth, [IGenDay] = @IGenDay, [IGenYobi] = @IGenYo" &
                "bi, [FX_CpCode] = @FX_CpCode, [TbCode] = @TbCode, [BK_Name] = @BK_Name, [BL_Name" &
                "] = @BL_Name, [Y_Code] = @Y_Code, [KozaNo] = @KozaNo, [KozaKana] = @KozaKana, [K" &
                "ozaName] = @KozaName, [Fg_Saiso] = @Fg_Saiso WHERE (([SndBan] = @Original_SndBan" &
                ") AND ([SndKaisu] = @Original_SndKaisu) AND ([TuBan] = @Original_TuBan))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The first 30 parameters mirror the insert command's list and carry the row's current
            ' values.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "SndBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndKaisu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "SndKaisu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndDay", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SndDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "TuBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ban", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Ban", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BtCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "BtCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@YosiCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "YosiCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FuriKin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "FuriKin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FuriKen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "FuriKen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TorikumiDay", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TorikumiDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Gengo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Gengo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GenYear", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "GenYear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GenMonth", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "GenMonth", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GenDay", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "GenDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GenYobi", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GenYobi", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IraiDay", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IraiDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IGengo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IGengo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IGenYear", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "IGenYear", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IGenMonth", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "IGenMonth", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IGenDay", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "IGenDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IGenYobi", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IGenYobi", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FX_CpCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FX_CpCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TbCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BK_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BK_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BL_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BL_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Y_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Y_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KozaNo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "KozaNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KozaKana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KozaKana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KozaName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KozaName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fg_Saiso", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Fg_Saiso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The three Original_ parameters come last. They carry the key as loaded and feed only
            ' the WHERE clause. If no database row still has that key, 0 rows are affected and
            ' Update raises DBConcurrencyException.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SndBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "SndBan", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SndKaisu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "SndKaisu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TuBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "TuBan", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' A new SqlConnection is created with no connection opened yet. Fill opens and closes
            ' it as needed, and the delete methods manage it themselves.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection string is copied from settings once, at creation. A later change to
            ' the setting does not reach an existing connection.
            Me._connection.ConnectionString = My.MySettings.Default.PaiderNewConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' An upper bound of 3 in VB creates four slots, indexes 0 to 3.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Index 0, run by FillByOne. It returns the rows matching all three key values. Its
            ' three parameters are read by position 0, 1 and 2 in FillByOne, so their order here
            ' must stay SndBan, SndKaisu, TuBan.
            Me._commandCollection(0).CommandText = "SELECT SndBan, SndKaisu, SndDay, TuBan, Ban, BtCode, YosiCode, FuriKin, FuriKen," &
                " TorikumiDay, Gengo, GenYear, GenMonth, GenDay, GenYobi, IraiDay, IGengo, IGenYe" &
                "ar, IGenMonth, IGenDay, IGenYobi, FX_CpCode, TbCode, BK_Name, BL_Name, Y_Code, K" &
                "ozaNo, KozaKana, KozaName, Fg_Saiso FROM PAIDSENDHEAD WHERE (SndBan = @SndBan) A" &
                "ND (SndKaisu = @SndKaisu) AND (TuBan = @TuBan)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "SndBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndKaisu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "SndKaisu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "TuBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Index 1, run by FillByYosiCode. Results are sorted by the three key columns, so rows
            ' sharing a SndBan are grouped together and ordered by SndKaisu and then TuBan.
            Me._commandCollection(1).CommandText = "SELECT SndBan, SndKaisu, SndDay, TuBan, Ban, BtCode, YosiCode, FuriKin, FuriKen," &
                " TorikumiDay, Gengo, GenYear, GenMonth, GenDay, GenYobi, IraiDay, IGengo, IGenYe" &
                "ar, IGenMonth, IGenDay, IGenYobi, FX_CpCode, TbCode, BK_Name, BL_Name, Y_Code, K" &
                "ozaNo, KozaKana, KozaName, Fg_Saiso FROM PAIDSENDHEAD WHERE (YosiCode = @YosiCod" &
                "e) ORDER BY SndBan, SndKaisu, TuBan"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' This query's only parameter, at position 0, is declared decimal(4,0) like the
            ' YosiCode column.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@YosiCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "YosiCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Index 2, run by DeleteQuery. DATEDIFF with the day unit counts calendar-day
            ' boundaries rather than elapsed time. A stored SndDay of 09:00 and a parameter of
            ' 18:00 on the same day give 0 and match. 23:59 and 00:01 of the next day give 1 and
            ' do not match, although they are only minutes apart.
            Me._commandCollection(2).CommandText = "DELETE FROM PAIDSENDHEAD WHERE (SndBan = @SndBan) AND (SndKaisu = @SndKaisu) AND" &
                " (DATEDIFF(day, SndDay, @SndDay) = 0) AND (TuBan = @TuBan)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            ' DeleteQuery fills these by position 0 to 3 in the order SndBan, SndKaisu, SndDay,
            ' TuBan. That order differs from the column order of the select by key, so the two
            ' must not be swapped.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "SndBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndKaisu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "SndKaisu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndDay", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SndDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "TuBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            ' Index 3, run by DeleteQuerySndBan. It deletes every row carrying this SndBan,
            ' whatever their SndKaisu, TuBan or SndDay.
            Me._commandCollection(3).CommandText = "DELETE FROM PAIDSENDHEAD WHERE (SndBan = @SndBan)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "SndBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Not marked as a default fill method. This adapter has no parameterless Fill, so every
        ''' load needs either the full key or a YosiCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOne(ByVal dataTable As PaiderNewDataSet.PAIDSENDHEADDataTable, ByVal SndBan As Decimal, ByVal SndKaisu As Decimal, ByVal TuBan As Decimal) As Integer
            ' Puts query 0 on the shared adapter. This SelectCommand stays in place until the next
            ' fill call replaces it.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Values are written into the shared command's parameters by position, matching the
            ' order in which InitCommandCollection added them.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(SndBan,Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(SndKaisu,Decimal)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(TuBan,Decimal)
            ' Clearing happens after the parameters are set but before the query runs. If the
            ' query then fails, the table is already empty.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the number of rows loaded, which is 0 when no row has all three key values.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByYosiCode(ByVal dataTable As PaiderNewDataSet.PAIDSENDHEADDataTable, ByVal YosiCode As Decimal) As Integer
            ' Switches the adapter to query 1. A later Update does not use SelectCommand, so
            ' switching it here has no effect on saving.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(YosiCode,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Every row with the given YosiCode is loaded, and the return value gives how many.
            ' For example, 3 means three rows with that code were read.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQuery(ByVal SndBan As Decimal, ByVal SndKaisu As Decimal, ByVal SndDay As Date, ByVal TuBan As Decimal) As Integer
            ' Uses query 2. Unlike the adapter's own delete, it also requires SndDay to fall on
            ' the same calendar day as the given date.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = CType(SndBan,Decimal)
            command.Parameters(1).Value = CType(SndKaisu,Decimal)
            ' The time part of SndDay is sent but ignored by the DATEDIFF day comparison, so any
            ' time on the intended day selects the same rows.
            command.Parameters(2).Value = CType(SndDay,Date)
            command.Parameters(3).Value = CType(TuBan,Decimal)
            ' Captured before opening, so the Finally block can restore a connection that was
            ' closed on entry and leave one the caller opened untouched.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' Tests the Open bit of the state flags. Only a connection without that bit is opened
            ' here.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' ExecuteNonQuery returns the number of rows deleted: 0 when the key matches but
                ' the day differs, or when nothing matches at all.
                returnValue = command.ExecuteNonQuery
            Finally
                ' The connection is closed only if it was Closed on entry. This runs even when the
                ' delete throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' No row is touched when the count is 0. Callers can test the returned value to tell
            ' whether anything was removed.
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQuerySndBan(ByVal SndBan As Decimal) As Integer
            ' Uses query 3. The delete is keyed on SndBan alone, so it can remove several rows at
            ' once.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(3)
            ' SndBan is the only parameter. For example, if a SndBan has rows for SndKaisu 1 and 2
            ' and for several TuBan, all of them go and the method returns their total count.
            command.Parameters(0).Value = CType(SndBan,Decimal)
            ' Uses the same open-if-closed and close-only-if-opened-here handling as DeleteQuery.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' Returns the number of rows deleted, 0 when the SndBan does not exist.
                returnValue = command.ExecuteNonQuery
            Finally
                ' Restores the closed state even when ExecuteNonQuery throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Writes pending changes through the adapter's key-based insert, update and delete
        ''' commands, chosen by each row's RowState. It returns the number of rows written. Rows
        ''' left Unchanged, for example everything a fill just loaded, are not sent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PaiderNewDataSet.PAIDSENDHEADDataTable) As Integer
            ' Stops at the first row that fails or affects 0 rows, raising the adapter's
            ' exception. Rows already sent by then remain written, since no transaction is opened
            ' here.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
End Namespace
