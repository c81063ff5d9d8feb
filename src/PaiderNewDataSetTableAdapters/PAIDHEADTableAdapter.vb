Option Strict Off
Option Explicit On

Namespace PaiderNewDataSetTableAdapters
    
    Partial Public Class PAIDHEADTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first read of the Adapter property. It holds the PAIDHEAD column mapping and
        ''' the Insert, Update and Delete commands. Its SelectCommand has no fixed value: each Fill
        ''' method points it at a different entry of the command array before filling, so it always
        ''' holds whichever select ran last.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' A single connection shared by the adapter's commands and by all eight entries of the
        ''' command array. It is created lazily from the saved connection string and is only opened
        ''' by the query methods or by the adapter itself while a call runs.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' The eight ad hoc commands, built once by InitCommandCollection and addressed by fixed
        ''' index from the query methods. Indexes 0 to 5 are selects used by the Fill methods, 6 is
        ''' MaxBanQuery and 7 is DeleteQuery. Reordering this array without changing those indexes
        ''' would run the wrong SQL with mismatched parameters.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Backing field for ClearBeforeFill. It is read by every Fill method just before the
        ''' adapter loads rows.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Only sets ClearBeforeFill. The adapter, connection and command array are all built
        ''' lazily on first access, so constructing an instance neither reads the connection setting
        ''' nor touches the database.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Defaults to replacing table contents on each fill, so a table reused across
            ' different Fill calls holds only the latest result unless the caller turns this off.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Builds the adapter on first read. InitAdapter assigns each command's Connection through
        ''' the Connection property, so the first read of Adapter also creates the default
        ''' connection if none has been assigned yet.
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
        ''' Friend, so code in the same assembly can swap in another connection. Reading it creates
        ''' a connection from the saved connection string if none exists; the connection is not
        ''' opened here.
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
                ' The field is stored before the loops below. If the adapter or command array has
                ' not been built yet, the lazy initializers that Adapter and CommandCollection
                ' trigger read this new connection back through the getter rather than creating a
                ' default one.
                Me._connection = value
                ' Each adapter command is re-pointed separately. SelectCommand is not touched
                ' here, but every select the Fill methods assign comes from CommandCollection,
                ' which the loop below re-points.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Walks every entry of the command array. InitCommandCollection fills all eight
                ' indexes, so the null check skips nothing in the array as built there.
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
                ' Builds all eight commands on the first read. Each one is bound to the connection
                ' current at that moment, and later changes go through the Connection setter.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' When True, each Fill method empties the target table before loading, so it ends with
        ''' only that query's rows. When False, the new results are loaded into whatever the table
        ''' already contains.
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
        ''' Builds the adapter that maps result columns onto the PAIDHEAD DataTable and writes
        ''' changed rows back. The Delete and Update commands locate a row only by Kubn plus Ban,
        ''' using the values the row had when loaded. The Insert and Update commands send all 25
        ''' columns from the row's current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' "Table" is the name SqlDataAdapter gives the first result set of a Fill. Mapping it
            ' to "PAIDHEAD" lets the results land in the typed table. Every column maps to a
            ' DataTable column of the same name, 25 in all; a column added to the SQL but not here
            ' would not match by this mapping.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "PAIDHEAD"
            tableMapping.ColumnMappings.Add("Kubn", "Kubn")
            tableMapping.ColumnMappings.Add("Ban", "Ban")
            tableMapping.ColumnMappings.Add("IraiDay", "IraiDay")
            tableMapping.ColumnMappings.Add("PayDay", "PayDay")
            tableMapping.ColumnMappings.Add("SbCode", "SbCode")
            tableMapping.ColumnMappings.Add("SbName", "SbName")
            tableMapping.ColumnMappings.Add("BtCode", "BtCode")
            tableMapping.ColumnMappings.Add("BtName", "BtName")
            tableMapping.ColumnMappings.Add("ToCode", "ToCode")
            tableMapping.ColumnMappings.Add("ToName", "ToName")
            tableMapping.ColumnMappings.Add("TbCode", "TbCode")
            tableMapping.ColumnMappings.Add("TbkCode", "TbkCode")
            tableMapping.ColumnMappings.Add("TbkKana", "TbkKana")
            tableMapping.ColumnMappings.Add("TbkName", "TbkName")
            tableMapping.ColumnMappings.Add("TbsCode", "TbsCode")
            tableMapping.ColumnMappings.Add("TbsKana", "TbsKana")
            tableMapping.ColumnMappings.Add("TbsName", "TbsName")
            tableMapping.ColumnMappings.Add("TbyCode", "TbyCode")
            tableMapping.ColumnMappings.Add("TbyName", "TbyName")
            tableMapping.ColumnMappings.Add("TbKozaNo", "TbKozaNo")
            tableMapping.ColumnMappings.Add("TbKozaKana", "TbKozaKana")
            tableMapping.ColumnMappings.Add("TbKozaName", "TbKozaName")
            tableMapping.ColumnMappings.Add("Tekiyo", "Tekiyo")
            tableMapping.ColumnMappings.Add("FuriKin", "FuriKin")
            tableMapping.ColumnMappings.Add("FuriSu", "FuriSu")
            Me._adapter.TableMappings.Add(tableMapping)
            ' The delete matches only on the key pair and reads both values from the row's
            ' Original version. A row whose Kubn or Ban was edited in memory before being deleted
            ' still removes the database row it was loaded from. If no database row matches, the
            ' adapter's Update treats the zero affected rows as a concurrency violation.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [PAIDHEAD] WHERE (([Kubn] = @Original_Kubn) AND ([Ban] = @Original_B" &
                "an))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' The arguments are name, type, size, direction, precision, scale, source column, row
            ' version, null-mapping flag and value. Precision 1 with scale 0 makes Kubn a
            ' one-digit whole number, while Ban below is allowed eight digits.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Kubn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Kubn", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ban", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Ban", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The insert writes Kubn and Ban from the row itself, so a new row must already carry
            ' both key values. Nothing here generates Ban; MaxBanQuery reports the current highest
            ' Ban across the whole table.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [PAIDHEAD] ([Kubn], [Ban], [IraiDay], [PayDay], [SbCode], [SbName], " &
                "[BtCode], [BtName], [ToCode], [ToName], [TbCode], [TbkCode], [TbkKana], [TbkName" &
                "], [TbsCode], [TbsKana], [TbsName], [TbyCode], [TbyName], [TbKozaNo], [TbKozaKan" &
                "a], [TbKozaName], [Tekiyo], [FuriKin], [FuriSu]) VALUES (@Kubn, @Ban, @IraiDay, " &
                "@PayDay, @SbCode, @SbName, @BtCode, @BtName, @ToCode, @ToName, @TbCode, @TbkCode" &
                ", @TbkKana, @TbkName, @TbsCode, @TbsKana, @TbsName, @TbyCode, @TbyName, @TbKozaN" &
                "o, @TbKozaKana, @TbKozaName, @Tekiyo, @FuriKin, @FuriSu)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters read each row's Current version, which is the only version an
            ' Added row has. They appear in the same order as the VALUES list.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Kubn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Kubn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ban", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Ban", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IraiDay", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IraiDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayDay", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SbCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "SbCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' VarChar parameters are given size 0, so the length sent is taken from each value
            ' rather than capped here.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SbName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SbName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BtCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "BtCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BtName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BtName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ToCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "ToCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ToName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ToName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TbCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbkCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "TbkCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbkKana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TbkKana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbkName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TbkName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbsCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "TbsCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbsKana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TbsKana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbsName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TbsName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbyCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TbyCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbyName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TbyName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbKozaNo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "TbKozaNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbKozaKana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TbKozaKana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbKozaName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TbKozaName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tekiyo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tekiyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' FuriKin has precision 12 and FuriSu precision 9, both with scale 0. A value with
            ' more integer digits than that cannot be represented by the parameter and fails when
            ' sent.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FuriKin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "FuriKin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FuriSu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "FuriSu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The update sets every column, including Kubn and Ban, from the row's Current values,
            ' but finds the row by the Original key. A key change made in memory is therefore
            ' written as a change of key on the existing database row. Non-key columns are not
            ' compared, so any database changes to them made since the row was loaded are
            ' overwritten.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [PAIDHEAD] SET [Kubn] = @Kubn, [Ban] = @Ban, [IraiDay] = @IraiDay, [PayDa" &
                "y] = @PayDay, [SbCode] = @SbCode, [SbName] = @SbName, [BtCode] = @BtCode, [BtNam" &
                "e] = @BtName, [ToCode] = @ToCode, [ToName] = @ToName, [TbCode] = @TbCode, [TbkCo" &
                "de] = @TbkCode, [TbkKana] = @TbkKana, [TbkName] = @TbkName, [TbsCode] = @TbsCode" &
                ", [TbsKana] = @TbsKana, [TbsName] = @TbsName, [TbyCode] = @TbyCode, [TbyName] = " &
                "@TbyName, [TbKozaNo] = @TbKozaNo, [TbKozaKana] = @TbKozaKana, [TbKozaName] = @Tb" &
                "KozaName, [Tekiyo] = @Tekiyo, [FuriKin] = @FuriKin, [FuriSu] = @FuriSu WHERE (([" &
                "Kubn] = @Original_Kubn) AND ([Ban] = @Original_Ban))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The parameters come in the order of the SET list, with the two Original key
            ' parameters for the WHERE clause added last.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Kubn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Kubn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ban", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Ban", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IraiDay", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IraiDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PayDay", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SbCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "SbCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SbName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SbName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BtCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "BtCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BtName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BtName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ToCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "ToCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ToName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ToName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TbCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbkCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "TbkCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbkKana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TbkKana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbkName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TbkName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbsCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "TbsCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbsKana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TbsKana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbsName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TbsName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbyCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TbyCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbyName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TbyName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbKozaNo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "TbKozaNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbKozaKana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TbKozaKana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbKozaName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TbKozaName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tekiyo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tekiyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FuriKin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "FuriKin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FuriSu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "FuriSu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' These two read the Original row version. Because of that, the WHERE clause still
            ' finds the row after Kubn or Ban has been edited in the DataTable.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Kubn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Kubn", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ban", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Ban", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' Creates the connection unopened, with the connection string taken from the
            ' application settings. Opening and closing are left to the adapter and to the query
            ' methods.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.PaiderNewConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' In VB the bound 7 is the upper index, so this allocates eight slots, 0 through 7,
            ' and every slot is filled below.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(7) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Index 0 is the plain select of the whole table used by Fill, ordered by Kubn and
            ' then Ban. It has no parameters.
            Me._commandCollection(0).CommandText = "SELECT Kubn, Ban, IraiDay, PayDay, SbCode, SbName, BtCode, BtName, ToCode, ToNam" &
                "e, TbCode, TbkCode, TbkKana, TbkName, TbsCode, TbsKana, TbsName, TbyCode, TbyNam" &
                "e, TbKozaNo, TbKozaKana, TbKozaName, Tekiyo, FuriKin, FuriSu FROM PAIDHEAD ORDER" &
                " BY Kubn, Ban"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Index 1 is used by FillBy. It requires an exact match on both Kubn and Ban, the same
            ' pair the Delete and Update commands use to identify a row. Its parameters are set by
            ' position: Kubn first, then Ban.
            Me._commandCollection(1).CommandText = "SELECT Kubn, Ban, IraiDay, PayDay, SbCode, SbName, BtCode, BtName, ToCode, ToNam" &
                "e, TbCode, TbkCode, TbkKana, TbkName, TbsCode, TbsKana, TbsName, TbyCode, TbyNam" &
                "e, TbKozaNo, TbKozaKana, TbKozaName, Tekiyo, FuriKin, FuriSu FROM PAIDHEAD WHERE" &
                " (Kubn = @Kubn) AND (Ban = @Ban)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Kubn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Kubn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ban", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Ban", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Index 2 is used by FillByAll. It returns every row with the given Kubn, ordered by
            ' Ban.
            Me._commandCollection(2).CommandText = "SELECT Kubn, Ban, IraiDay, PayDay, SbCode, SbName, BtCode, BtName, ToCode, ToNam" &
                "e, TbCode, TbkCode, TbkKana, TbkName, TbsCode, TbsKana, TbsName, TbyCode, TbyNam" &
                "e, TbKozaNo, TbKozaKana, TbKozaName, Tekiyo, FuriKin, FuriSu FROM PAIDHEAD WHERE" &
                " (Kubn = @Kubn) ORDER BY Ban"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Kubn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Kubn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            ' Index 3 is used by FillByHead. DATEDIFF(day, …) counts calendar-day boundaries, so
            ' the time of day is ignored on both ends and both ends are inclusive. For example, a
            ' PayDay at 00:01 is still included when FromDay is 23:59 of that same day, because
            ' the difference is 0 days. If FromDay falls after ToDay, no row can satisfy both
            ' tests, so the result is empty.
            Me._commandCollection(3).CommandText = "SELECT Kubn, Ban, IraiDay, PayDay, SbCode, SbName, BtCode, BtName, ToCode, ToNam" &
                "e, TbCode, TbkCode, TbkKana, TbkName, TbsCode, TbsKana, TbsName, TbyCode, TbyNam" &
                "e, TbKozaNo, TbKozaKana, TbKozaName, Tekiyo, FuriKin, FuriSu FROM PAIDHEAD WHERE" &
                " (DATEDIFF(day, @FromDay, PayDay) >= 0) AND (DATEDIFF(day, PayDay, @ToDay) >= 0)" &
                " AND (Kubn = @Kubn) ORDER BY Ban"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            ' The source column given here does not affect the select: FillByHead assigns the
            ' value directly. What matters is the position, since FromDay, ToDay and Kubn are
            ' filled as indexes 0, 1 and 2.
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FromDay", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ToDay", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PayDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Kubn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Kubn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            ' Index 4 is used by FillBySihaSame. A row must match all five codes at once, and
            ' results are ordered by Ban.
            Me._commandCollection(4).CommandText = "SELECT Kubn, Ban, IraiDay, PayDay, SbCode, SbName, BtCode, BtName, ToCode, ToNam" &
                "e, TbCode, TbkCode, TbkKana, TbkName, TbsCode, TbsKana, TbsName, TbyCode, TbyNam" &
                "e, TbKozaNo, TbKozaKana, TbKozaName, Tekiyo, FuriKin, FuriSu FROM PAIDHEAD WHERE" &
                " (Kubn = @Kubn) AND (TbCode = @TbCode) AND (SbCode = @SbCode) AND (BtCode = @BtC" &
                "ode) AND (ToCode = @ToCode) ORDER BY Ban"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            ' The parameter order is Kubn, TbCode, SbCode, BtCode, ToCode, and FillBySihaSame
            ' assigns its arguments by index in exactly this order.
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Kubn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Kubn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TbCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "TbCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SbCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "SbCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BtCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "BtCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ToCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "ToCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            ' Index 5 is used by FillBySihaKyuyo. It filters on Kubn and SbCode only and orders by
            ' Ban.
            Me._commandCollection(5).CommandText = "SELECT Kubn, Ban, IraiDay, PayDay, SbCode, SbName, BtCode, BtName, ToCode, ToNam" &
                "e, TbCode, TbkCode, TbkKana, TbkName, TbsCode, TbsKana, TbsName, TbyCode, TbyNam" &
                "e, TbKozaNo, TbKozaKana, TbKozaName, Tekiyo, FuriKin, FuriSu FROM PAIDHEAD WHERE" &
                " (Kubn = @Kubn) AND (SbCode = @SbCode) ORDER BY Ban"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Kubn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Kubn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SbCode", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "SbCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            ' Index 6 is used by MaxBanQuery. It takes the highest Ban over the whole table
            ' regardless of Kubn, and returns SQL NULL when the table has no rows.
            Me._commandCollection(6).CommandText = "SELECT MAX(Ban) FROM PAIDHEAD"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            ' Index 7 is used by DeleteQuery. It deletes directly by key without going through any
            ' DataTable, so it affects no row's state and causes no concurrency check.
            Me._commandCollection(7).CommandText = "DELETE FROM PAIDHEAD WHERE (Kubn = @Kubn) AND (Ban = @Ban)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Kubn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Kubn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ban", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Ban", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Loads every PAIDHEAD row into the given table. It is marked as the default Fill method
        ''' for data-bound designers. The return value is the number of rows the adapter added or
        ''' refreshed. The adapter opens the connection for the fill if it is closed and returns it
        ''' to its previous state afterward.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PaiderNewDataSet.PAIDHEADDataTable) As Integer
            ' The adapter keeps this SelectCommand after the call returns, so it always holds the
            ' command of whichever Fill method ran last.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' The table must not be Nothing: Clear is called on it directly here, and the
            ' adapter's Fill needs it in either case.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads the row or rows whose Kubn and Ban both match. If no row matches and
        ''' ClearBeforeFill is True, the table ends up empty and the method returns 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As PaiderNewDataSet.PAIDHEADDataTable, ByVal Kubn As Decimal, ByVal Ban As Decimal) As Integer
            ' The parameters are assigned by position. These indexes rely on the order they were
            ' added in InitCommandCollection, where Kubn comes first and Ban second.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Kubn,Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Ban,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads all rows for one Kubn, ordered by Ban. The return value is the number of rows
        ''' loaded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAll(ByVal dataTable As PaiderNewDataSet.PAIDHEADDataTable, ByVal Kubn As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Kubn,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads the rows for one Kubn whose PayDay falls between FromDay and ToDay, with both days
        ''' inclusive and the time of day ignored. The argument order matches the parameter order of
        ''' command 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByHead(ByVal dataTable As PaiderNewDataSet.PAIDHEADDataTable, ByVal FromDay As Date, ByVal ToDay As Date, ByVal Kubn As Decimal) As Integer
            ' Index 3 is the date-range select. Its three parameters are filled by position:
            ' FromDay, ToDay, then Kubn.
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(FromDay,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(ToDay,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Kubn,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads the rows for one Kubn that match all four codes at once: TbCode, SbCode, BtCode
        ''' and ToCode. Results are ordered by Ban, and the return value is the row count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySihaSame(ByVal dataTable As PaiderNewDataSet.PAIDHEADDataTable, ByVal Kubn As Decimal, ByVal TbCode As Decimal, ByVal SbCode As Decimal, ByVal BtCode As Decimal, ByVal ToCode As Decimal) As Integer
            ' The five values are assigned in the order the parameters were added: Kubn, TbCode,
            ' SbCode, BtCode, ToCode.
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Kubn,Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(TbCode,Decimal)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(SbCode,Decimal)
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(BtCode,Decimal)
            Me.Adapter.SelectCommand.Parameters(4).Value = CType(ToCode,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Loads the rows for one Kubn with the given SbCode, ordered by Ban. Like the other Fill
        ''' methods, it honours ClearBeforeFill.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySihaKyuyo(ByVal dataTable As PaiderNewDataSet.PAIDHEADDataTable, ByVal Kubn As Decimal, ByVal SbCode As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Kubn,Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(SbCode,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns the largest Ban in the whole table as an Object. It returns Nothing when the
        ''' table is empty, because MAX then yields NULL, which arrives as DBNull. Callers must test
        ''' for Nothing before converting the result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function MaxBanQuery() As Object
            ' Records the connection's state before opening it. The connection is later closed
            ' only if this call was the one that opened it, so a connection the caller already
            ' holds open stays open.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(6)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' ConnectionState is a flags value, so this tests the Open bit rather than comparing
            ' the whole value.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                ' The connection is closed only when it started in exactly the Closed state.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' Both the Nothing case and the DBNull case are turned into Nothing. For an empty
            ' table, MAX gives NULL, ExecuteScalar returns DBNull, and the caller receives
            ' Nothing.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        ''' <summary>
        ''' Deletes the row with the given Kubn and Ban straight from the database. It returns the
        ''' number of rows removed, which is 0 when no row matches. A DataTable already loaded with
        ''' that row still shows it until the table is filled again or the row is removed locally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQuery(ByVal Kubn As Decimal, ByVal Ban As Decimal) As Integer
            ' Parameter values are set by position: Kubn first, then Ban, as added for command 7.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(7)
            command.Parameters(0).Value = CType(Kubn,Decimal)
            command.Parameters(1).Value = CType(Ban,Decimal)
            ' This uses the same open-if-needed and close-only-if-opened-here handling as
            ' MaxBanQuery, so it can run inside a connection the caller already holds open.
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
        ''' Sends every changed row in the table back to the database. Added rows use the Insert
        ''' command, Modified rows use Update and Deleted rows use Delete. The return value is the
        ''' number of rows written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PaiderNewDataSet.PAIDHEADDataTable) As Integer
            ' The adapter opens the connection as needed and accepts each row's changes once it is
            ' written. An Update or Delete that affects no row raises a concurrency exception, and
            ' any rows not yet written keep their pending changes.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
End Namespace
