Option Strict Off
Option Explicit On

Namespace PaiderNewDataSetTableAdapters
    
    Partial Public Class PAIDYOSIHEADTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Reads and writes rows of the PAIDYOSIHEAD table for the typed PAIDYOSIHEADDataTable
        ''' through the SQL Server client classes. Its property getters build three things on first
        ''' use: the connection, the data adapter with its insert, update and delete commands, and
        ''' an array of six query commands. Every command is bound to the one shared connection.
        ''' Fill and FillBy load rows by placing a query from the array into the adapter as its
        ''' select command, and Update pushes table changes back through the adapter's commands. The
        ''' scalar and delete queries run their command directly and open the connection only for
        ''' that call when it was closed.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Shared by every command. InitConnection creates it lazily from application settings, or
        ''' the Connection setter replaces it.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Holds six commands indexed 0 to 5. The query methods reach them by fixed index, so
        ''' reordering the array in InitCommandCollection breaks the method that uses each slot.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Backs ClearBeforeFill, which the constructor sets to True.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Because of this, Fill and FillBy empty the target table before loading unless a
            ' caller later sets it to False.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Builds the adapter on first access. Any read of Adapter, including the one in the
        ''' Connection setter, may therefore run InitAdapter and, through it, the Connection getter.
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
        ''' The getter creates the connection from settings on first use. The setter rebinds the
        ''' adapter's insert, delete and update commands and every command in the array, which keeps
        ''' all queries on one connection. The old connection is neither closed nor disposed here.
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
                ' Stored before touching Adapter or CommandCollection. If either is still unbuilt,
                ' its Init routine reads Me.Connection and picks up this new value instead of
                ' creating a connection from settings.
                Me._connection = value
                ' In this class the adapter's select command is only ever set to an array command,
                ' so the loop below rebinds it too.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Walks all six array slots; the Nothing check skips any slot that holds no
                ' command.
                Dim i As Integer = 0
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
                ' Built once and reused, so parameter values set by one call stay on the command
                ' until the next call overwrites them.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' When True, Fill and FillBy call Clear on the target table first. When False, fetched
        ''' rows are added to whatever the table already holds.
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
            ' Creates the adapter together with its mapping and the three change commands that
            ' Update relies on. The select command is not set here; each fill method assigns it.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' DbDataAdapter.Fill names its result table "Table" by default, so this mapping routes
            ' those rows into the PAIDYOSIHEAD data table. The 25 column mappings below pair each
            ' result column with the data table column of the same name.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "PAIDYOSIHEAD"
            tableMapping.ColumnMappings.Add("Code", "Code")
            tableMapping.ColumnMappings.Add("TbCode", "TbCode")
            tableMapping.ColumnMappings.Add("SbCode", "SbCode")
            tableMapping.ColumnMappings.Add("SbName", "SbName")
            tableMapping.ColumnMappings.Add("BtCode", "BtCode")
            tableMapping.ColumnMappings.Add("BtName", "BtName")
            tableMapping.ColumnMappings.Add("ToCode", "ToCode")
            tableMapping.ColumnMappings.Add("ToName", "ToName")
            tableMapping.ColumnMappings.Add("YosiName", "YosiName")
            tableMapping.ColumnMappings.Add("Mei_Gyo", "Mei_Gyo")
            tableMapping.ColumnMappings.Add("Mei_Ret", "Mei_Ret")
            tableMapping.ColumnMappings.Add("Mei_Sosu", "Mei_Sosu")
            tableMapping.ColumnMappings.Add("Mh_TatKan", "Mh_TatKan")
            tableMapping.ColumnMappings.Add("Mh_YokKan", "Mh_YokKan")
            tableMapping.ColumnMappings.Add("Mh_Colps", "Mh_Colps")
            tableMapping.ColumnMappings.Add("YosiSize", "YosiSize")
            tableMapping.ColumnMappings.Add("YosiLeioutFile", "YosiLeioutFile")
            tableMapping.ColumnMappings.Add("Ks_Doko", "Ks_Doko")
            tableMapping.ColumnMappings.Add("Ks_Ginko", "Ks_Ginko")
            tableMapping.ColumnMappings.Add("Ks_Sinkin", "Ks_Sinkin")
            tableMapping.ColumnMappings.Add("Ks_Sinso", "Ks_Sinso")
            tableMapping.ColumnMappings.Add("Ks_Nokyo", "Ks_Nokyo")
            tableMapping.ColumnMappings.Add("Ks_Sonta", "Ks_Sonta")
            tableMapping.ColumnMappings.Add("SndTaniKbn", "SndTaniKbn")
            tableMapping.ColumnMappings.Add("SndGyoKbn", "SndGyoKbn")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Reading Me.Connection on these lines creates the connection if needed, so
            ' InitAdapter can run before InitConnection and still bind correctly.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Matches the row only on its original Code and compares no other column. If no
            ' database row has that Code any more, zero rows are affected and DataAdapter.Update
            ' reports a concurrency failure for that row.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [PAIDYOSIHEAD] WHERE (([Code] = @Original_Code))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Bound to DataRowVersion.Original so a deleted row, whose current values are no
            ' longer available, still supplies its key. Code is declared as decimal with precision
            ' 4 and scale 0 in every command here, so codes up to 9999 fit the declared type.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Code", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Writes all 25 columns, Code included, so the key must already be in the row. Nothing
            ' here assigns or returns a new Code.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [PAIDYOSIHEAD] ([Code], [TbCode], [SbCode], [SbName], [BtCode], [BtN" &
                "ame], [ToCode], [ToName], [YosiName], [Mei_Gyo], [Mei_Ret], [Mei_Sosu], [Mh_TatK" &
                "an], [Mh_YokKan], [Mh_Colps], [YosiSize], [YosiLeioutFile], [Ks_Doko], [Ks_Ginko" &
                "], [Ks_Sinkin], [Ks_Sinso], [Ks_Nokyo], [Ks_Sonta], [SndTaniKbn], [SndGyoKbn]) V" &
                "ALUES (@Code, @TbCode, @SbCode, @SbName, @BtCode, @BtName, @ToCode, @ToName, @Yo" &
                "siName, @Mei_Gyo, @Mei_Ret, @Mei_Sosu, @Mh_TatKan, @Mh_YokKan, @Mh_Colps, @YosiS" &
                "ize, @YosiLeioutFile, @Ks_Doko, @Ks_Ginko, @Ks_Sinkin, @Ks_Sinso, @Ks_Nokyo, @Ks" &
                "_Sonta, @SndTaniKbn, @SndGyoKbn)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters follow the statement's column order and read the row's Current
            ' values. Name fields are VarChar with size 0, which lets each value's own length set
            ' the size.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TbCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SbCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "SbCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SbName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SbName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BtCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "BtCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BtName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BtName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ToCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "ToCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ToName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ToName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@YosiName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "YosiName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mei_Gyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Mei_Gyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mei_Ret", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Mei_Ret", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mei_Sosu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Mei_Sosu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Precision 7 and scale 2 give this column and Mh_YokKan a declared range up to
            ' 99999.99, for example 12345.67. Every other decimal parameter here has scale 0.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mh_TatKan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Mh_TatKan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mh_YokKan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Mh_YokKan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mh_Colps", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Mh_Colps", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@YosiSize", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "YosiSize", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@YosiLeioutFile", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "YosiLeioutFile", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ks_Doko", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Ks_Doko", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ks_Ginko", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Ks_Ginko", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ks_Sinkin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Ks_Sinkin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ks_Sinso", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Ks_Sinso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ks_Nokyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Ks_Nokyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ks_Sonta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Ks_Sonta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndTaniKbn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "SndTaniKbn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndGyoKbn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "SndGyoKbn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Shares the insert's column list but locates the row by its original Code.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' SET takes Current values and WHERE takes the Original Code, so the key itself can
            ' change. A row loaded with Code 12 and edited to 15 runs SET [Code] = 15 ... WHERE
            ' [Code] = 12. No other column is compared, so a later update overwrites values
            ' written by another user since the row was loaded.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [PAIDYOSIHEAD] SET [Code] = @Code, [TbCode] = @TbCode, [SbCode] = @SbCode" &
                ", [SbName] = @SbName, [BtCode] = @BtCode, [BtName] = @BtName, [ToCode] = @ToCode" &
                ", [ToName] = @ToName, [YosiName] = @YosiName, [Mei_Gyo] = @Mei_Gyo, [Mei_Ret] = " &
                "@Mei_Ret, [Mei_Sosu] = @Mei_Sosu, [Mh_TatKan] = @Mh_TatKan, [Mh_YokKan] = @Mh_Yo" &
                "kKan, [Mh_Colps] = @Mh_Colps, [YosiSize] = @YosiSize, [YosiLeioutFile] = @YosiLe" &
                "ioutFile, [Ks_Doko] = @Ks_Doko, [Ks_Ginko] = @Ks_Ginko, [Ks_Sinkin] = @Ks_Sinkin" &
                ", [Ks_Sinso] = @Ks_Sinso, [Ks_Nokyo] = @Ks_Nokyo, [Ks_Sonta] = @Ks_Sonta, [SndTa" &
                "niKbn] = @SndTaniKbn, [SndGyoKbn] = @SndGyoKbn WHERE (([Code] = @Original_Code))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TbCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SbCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "SbCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SbName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SbName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BtCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "BtCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BtName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BtName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ToCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "ToCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ToName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ToName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@YosiName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "YosiName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mei_Gyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Mei_Gyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mei_Ret", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Mei_Ret", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mei_Sosu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Mei_Sosu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mh_TatKan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Mh_TatKan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mh_YokKan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 7, 2, "Mh_YokKan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mh_Colps", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Mh_Colps", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@YosiSize", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "YosiSize", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@YosiLeioutFile", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "YosiLeioutFile", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ks_Doko", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Ks_Doko", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ks_Ginko", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Ks_Ginko", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ks_Sinkin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Ks_Sinkin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ks_Sinso", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Ks_Sinso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ks_Nokyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Ks_Nokyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ks_Sonta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Ks_Sonta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndTaniKbn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "SndTaniKbn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndGyoKbn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "SndGyoKbn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Pairs with the WHERE clause. It is the only update parameter that reads the Original
            ' version.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Code", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' Only creates and configures the connection. The adapter opens it later during Fill
            ' or Update, or the query methods do.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The target database comes from the application settings entry
            ' PaiderNewConnectionString, read once when the connection is first created.
            Me._connection.ConnectionString = My.MySettings.Default.PaiderNewConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' VB array bounds are inclusive, so (5) allocates six slots, indices 0 through 5, one
            ' for each command below.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(5) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Slot 0 returns every row with all 25 columns, ordered by Code; Fill uses it.
            Me._commandCollection(0).CommandText = "SELECT Code, TbCode, SbCode, SbName, BtCode, BtName, ToCode, ToName, YosiName, M" &
                "ei_Gyo, Mei_Ret, Mei_Sosu, Mh_TatKan, Mh_YokKan, Mh_Colps, YosiSize, YosiLeioutF" &
                "ile, Ks_Doko, Ks_Ginko, Ks_Sinkin, Ks_Sinso, Ks_Nokyo, Ks_Sonta, SndTaniKbn, Snd" &
                "GyoKbn FROM PAIDYOSIHEAD ORDER BY Code"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Slot 1 uses the same column list filtered to one Code; FillBy uses it, and it
            ' returns no rows when no row has that Code.
            Me._commandCollection(1).CommandText = "SELECT Code, TbCode, SbCode, SbName, BtCode, BtName, ToCode, ToName, YosiName, M" &
                "ei_Gyo, Mei_Ret, Mei_Sosu, Mh_TatKan, Mh_YokKan, Mh_Colps, YosiSize, YosiLeioutF" &
                "ile, Ks_Doko, Ks_Ginko, Ks_Sinkin, Ks_Sinso, Ks_Nokyo, Ks_Sonta, SndTaniKbn, Snd" &
                "GyoKbn FROM PAIDYOSIHEAD WHERE (Code = @Code)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' Same decimal(4,0) shape as Code elsewhere. FillBy sets its value before each fill.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Slot 2 returns the largest Code in the table, or NULL when the table is empty;
            ' MaxBanQuery uses it.
            Me._commandCollection(2).CommandText = "SELECT MAX(Code) FROM PAIDYOSIHEAD"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            ' Slot 3 returns the Code of rows matching all four columns. The ORDER BY matters
            ' because ExecuteScalar in GetYosiCode keeps only the first row: with matches at Code
            ' 7 and 3, it returns 3.
            Me._commandCollection(3).CommandText = "SELECT Code FROM PAIDYOSIHEAD WHERE (TbCode = @TbCode) AND (SbCode = @SbCode) AN" &
                "D (BtCode = @BtCode) AND (ToCode = @ToCode) ORDER BY Code"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            ' GetYosiCode sets values by index 0 to 3 and relies on this order: TbCode, SbCode,
            ' BtCode, ToCode.
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TbCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SbCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "SbCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BtCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "BtCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ToCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "ToCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            ' Slot 4 returns Mei_Sosu of the matching rows, again ordered by Code, so
            ' GetMeiSosuQuery gets the value from the lowest-Code match. The WHERE lists the same
            ' four columns as slot 3 in a different order.
            Me._commandCollection(4).CommandText = "SELECT Mei_Sosu FROM PAIDYOSIHEAD WHERE (SbCode = @SbCode) AND (ToCode = @ToCode" &
                ") AND (BtCode = @BtCode) AND (TbCode = @TbCode) ORDER BY Code"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            ' Unlike slot 3, these parameters run SbCode, ToCode, BtCode, TbCode. GetMeiSosuQuery
            ' sets them by index in this same order, so the two must change together.
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SbCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "SbCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ToCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "ToCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BtCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "BtCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TbCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            ' Slot 5 is a direct delete by Code for DeleteQuery, independent of the adapter's
            ' DeleteCommand and of any DataTable state.
            Me._commandCollection(5).CommandText = "DELETE FROM PAIDYOSIHEAD WHERE (Code = @Code)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Loads all rows, ordered by Code, into dataTable and returns the count DataAdapter.Fill
        ''' reports for rows added or refreshed. When ClearBeforeFill is True, dataTable must not be
        ''' Nothing, because Clear is called on it directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PaiderNewDataSet.PAIDYOSIHEADDataTable) As Integer
            ' Putting the select command into the shared adapter means the most recently called
            ' fill method decides what it selects. The adapter opens and closes the connection
            ' itself when it finds it closed.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads the row whose Code equals the argument. If ClearBeforeFill is True and no row
        ''' matches, the table ends up empty and 0 is returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As PaiderNewDataSet.PAIDYOSIHEADDataTable, ByVal Code As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' Parameter 0 is the only parameter of slot 1.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Code,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns the largest Code as a boxed value: with Codes 3, 8 and 15 stored, it returns 15.
        ''' When the table has no rows, MAX yields NULL, which arrives as DBNull and is turned into
        ''' Nothing below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function MaxBanQuery() As Object
            ' Slot 2 takes no parameters, so the command runs as stored.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            ' Remembers whether the connection was closed, so the Finally block leaves a
            ' connection the caller already opened open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' ConnectionState is a flag enumeration, so the test masks out the Open bit instead of
            ' comparing the whole state.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                ' Runs whether or not ExecuteScalar throws, so a connection this method opened is
                ' closed even on an exception. Only a Closed state recorded before the call leads
                ' to Close.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' ExecuteScalar gives Nothing when no row comes back and DBNull when the first value
            ' is NULL; both become Nothing here.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        ''' <summary>
        ''' Finds the Code of the row matching all four arguments. It returns the smallest such Code
        ''' when several match and Nothing when none do. Connection handling follows the same
        ''' pattern as MaxBanQuery.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetYosiCode(ByVal TbCode As Decimal, ByVal SbCode As Decimal, ByVal BtCode As Decimal, ByVal ToCode As Decimal) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(3)
            command.Parameters(0).Value = CType(TbCode,Decimal)
            command.Parameters(1).Value = CType(SbCode,Decimal)
            command.Parameters(2).Value = CType(BtCode,Decimal)
            command.Parameters(3).Value = CType(ToCode,Decimal)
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
            ' With no matching row, ExecuteScalar yields Nothing and the caller receives Nothing.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        ''' <summary>
        ''' Returns Mei_Sosu of the lowest-Code row matching the four arguments, or Nothing. Its
        ''' argument order differs from GetYosiCode, so the same four values must be passed in a
        ''' different order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function GetMeiSosuQuery(ByVal SbCode As Decimal, ByVal ToCode As Decimal, ByVal BtCode As Decimal, ByVal TbCode As Decimal) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
            command.Parameters(0).Value = CType(SbCode,Decimal)
            command.Parameters(1).Value = CType(ToCode,Decimal)
            command.Parameters(2).Value = CType(BtCode,Decimal)
            command.Parameters(3).Value = CType(TbCode,Decimal)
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
            ' A NULL Mei_Sosu in the first matching row cannot be told apart from having no
            ' matching row, since both return Nothing.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        ''' <summary>
        ''' Deletes by Code directly in the database and returns the affected row count, which is 0
        ''' when no row has that Code. Rows already loaded in a DataTable are not touched by this
        ''' call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQuery(ByVal Code As Decimal) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(5)
            command.Parameters(0).Value = CType(Code,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' ExecuteNonQuery returns the number of rows the DELETE removed.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Sends every Added, Modified and Deleted row of dataTable through the insert, update and
        ''' delete commands built in InitAdapter. It returns the number of rows successfully updated
        ''' and skips unchanged rows. Reading Adapter here builds those commands even if no fill has
        ''' run yet. Each written row has its changes accepted, so a second Update with no new edits
        ''' writes nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PaiderNewDataSet.PAIDYOSIHEADDataTable) As Integer
            ' The adapter opens the connection for the update if it is closed. An exception on one
            ' row stops the remaining rows, while rows already sent stay written.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
End Namespace
