Option Strict Off
Option Explicit On

Namespace PaiderNewDataSetTableAdapters
    
    Partial Public Class PAIDJISYATableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Declared WithEvents so adapter events such as RowUpdating and RowUpdated can be handled
        ''' with Handles clauses in this class. The field stays Nothing until the Adapter property
        ''' first builds it through InitAdapter.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Created lazily by the Connection getter from the settings connection string, or replaced
        ''' through the Connection setter. The adapter's insert, update and delete commands and the
        ''' select command all share this one connection object.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Holds the select command that Fill uses. It is built on first access to
        ''' CommandCollection, so constructing the adapter does not create any command or touch the
        ''' connection.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Read by Fill to decide whether the target table is emptied before new rows are loaded.
        ''' The constructor sets it to True.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Only the Fill behaviour is set here; the adapter, connection and commands are all
        ''' created on demand. Creating an instance therefore reads no settings and opens no
        ''' connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Lazy accessor: the first read runs InitAdapter, and every later read returns the same
        ''' SqlDataAdapter. All other members reach the adapter through here rather than through the
        ''' field, so initialization cannot be skipped.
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
        ''' Friend, so only code in the same assembly can swap the connection. The getter builds a
        ''' default connection from application settings on first use. The setter pushes the new
        ''' connection into every command already built, so later Fill and Update calls run against
        ''' it.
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
                ' The field is stored before Me.Adapter and Me.CommandCollection are read below.
                ' If either of those is still uninitialized, its Init method reads Me.Connection
                ' and so picks up this new value instead of building a default one.
                Me._connection = value
                ' Reading Me.Adapter here may run InitAdapter, which creates all three modifying
                ' commands already bound to the new connection. The null checks are still needed
                ' because they compare the command properties, not the adapter itself.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' The select command lives in the command collection rather than on the adapter.
                ' Fill copies it into Adapter.SelectCommand only at fill time, so it has to be
                ' rebound separately. The collection has one entry, so this loop runs once.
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
        ''' Lazy accessor for the array of query commands. Index 0 is the only entry and is the
        ''' select used by Fill.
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
        ''' When True, Fill empties the table before loading, so the table reflects just the current
        ''' query result. When False, existing rows are not removed before the fetched rows are
        ''' loaded.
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
        ''' Builds the adapter in three parts: one table mapping, then the delete, insert and update
        ''' commands used by Update. Each command takes the connection from the Connection property,
        ''' which may create it here. The select command is not set here; Fill assigns it on each
        ''' call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' The mapping renames nothing: every source column maps to a column of the same name.
            ' Adding a column to the table means adding it here as well as to the SQL and
            ' parameter lists below.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name a data adapter gives the first result set it reads. This mapping
            ' sends that result set to the dataset table named PAIDJISYA.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "PAIDJISYA"
            tableMapping.ColumnMappings.Add("RowNo", "RowNo")
            tableMapping.ColumnMappings.Add("JName", "JName")
            tableMapping.ColumnMappings.Add("JKana", "JKana")
            tableMapping.ColumnMappings.Add("Ubin", "Ubin")
            tableMapping.ColumnMappings.Add("Jyusyo", "Jyusyo")
            tableMapping.ColumnMappings.Add("Tel", "Tel")
            tableMapping.ColumnMappings.Add("Fax", "Fax")
            tableMapping.ColumnMappings.Add("ZHasu", "ZHasu")
            tableMapping.ColumnMappings.Add("Hik_Kin", "Hik_Kin")
            tableMapping.ColumnMappings.Add("Hik_Code", "Hik_Code")
            tableMapping.ColumnMappings.Add("K1_Kin", "K1_Kin")
            tableMapping.ColumnMappings.Add("K1_Code", "K1_Code")
            tableMapping.ColumnMappings.Add("K2_Kin", "K2_Kin")
            tableMapping.ColumnMappings.Add("K2_Code", "K2_Code")
            tableMapping.ColumnMappings.Add("K3_Kin", "K3_Kin")
            tableMapping.ColumnMappings.Add("K3_Code", "K3_Code")
            tableMapping.ColumnMappings.Add("K1_DokoDoten", "K1_DokoDoten")
            tableMapping.ColumnMappings.Add("K1_DokoTaten", "K1_DokoTaten")
            tableMapping.ColumnMappings.Add("K1_Tako", "K1_Tako")
            tableMapping.ColumnMappings.Add("K2_DokoDoten", "K2_DokoDoten")
            tableMapping.ColumnMappings.Add("K2_DokoTaten", "K2_DokoTaten")
            tableMapping.ColumnMappings.Add("K2_Tako", "K2_Tako")
            tableMapping.ColumnMappings.Add("K3_DokoDoten", "K3_DokoDoten")
            tableMapping.ColumnMappings.Add("K3_DokoTaten", "K3_DokoTaten")
            tableMapping.ColumnMappings.Add("K3_Tako", "K3_Tako")
            ' The same 25 column names appear in the mappings, in the INSERT column list, in the
            ' UPDATE SET list and in the SELECT. All four lists must be changed together.
            Me._adapter.TableMappings.Add(tableMapping)
            ' The delete statement identifies a row only by RowNo. Matching rows are removed
            ' whatever their other column values are.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Only the key is compared. For example, a deleted DataRow whose original RowNo is 5
            ' issues DELETE ... WHERE RowNo = 5. If no row matches, the adapter sees zero rows
            ' affected and Update raises a DBConcurrencyException.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [PAIDJISYA] WHERE (([RowNo] = @Original_RowNo))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Bound to the Original row version because a deleted DataRow has no Current version
            ' to read. The arguments are, in order: name, type, size, direction, precision 1,
            ' scale 0, source column, row version, the null-mapping flag set to false, and no
            ' default value.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RowNo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "RowNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Used by Update for rows in the Added state. All 25 columns are written, including
            ' RowNo, so the caller supplies the key value. The SQL does not generate it.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Each @name placeholder must match the name of a parameter added below, because
            ' SqlClient binds parameters by name, not by position.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [PAIDJISYA] ([RowNo], [JName], [JKana], [Ubin], [Jyusyo], [Tel], [Fa" &
                "x], [ZHasu], [Hik_Kin], [Hik_Code], [K1_Kin], [K1_Code], [K2_Kin], [K2_Code], [K" &
                "3_Kin], [K3_Code], [K1_DokoDoten], [K1_DokoTaten], [K1_Tako], [K2_DokoDoten], [K" &
                "2_DokoTaten], [K2_Tako], [K3_DokoDoten], [K3_DokoTaten], [K3_Tako]) VALUES (@Row" &
                "No, @JName, @JKana, @Ubin, @Jyusyo, @Tel, @Fax, @ZHasu, @Hik_Kin, @Hik_Code, @K1" &
                "_Kin, @K1_Code, @K2_Kin, @K2_Code, @K3_Kin, @K3_Code, @K1_DokoDoten, @K1_DokoTat" &
                "en, @K1_Tako, @K2_DokoDoten, @K2_DokoTaten, @K2_Tako, @K3_DokoDoten, @K3_DokoTat" &
                "en, @K3_Tako)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters read the Current version of each row's value. For decimal
            ' parameters, the two numbers after the direction are precision and scale. Here that
            ' is 1 digit and 0 decimal places, the same as the delete and update key parameters.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RowNo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "RowNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The text columns are declared VarChar with size 0. The size is therefore taken from
            ' each value when the command runs, rather than fixed here.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JKana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JKana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ubin", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ubin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Jyusyo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Jyusyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ZHasu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "ZHasu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Hik_Kin is declared with 6 digits and no decimal places, so the largest value it
            ' describes is 999999. K2_Kin and K3_Kin use the same 6-digit declaration.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hik_Kin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Hik_Kin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hik_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Hik_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' K1_Kin is declared with 9 digits and 0 places, unlike the 6-digit K2_Kin and K3_Kin.
            ' Keep this value matched between the insert and update parameter lists.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K1_Kin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "K1_Kin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K1_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "K1_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K2_Kin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "K2_Kin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K2_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "K2_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K3_Kin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "K3_Kin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K3_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "K3_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The DokoDoten, DokoTaten and Tako columns for each of K1, K2 and K3 all use
            ' precision 5 and scale 0 in both the insert and the update parameters.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K1_DokoDoten", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "K1_DokoDoten", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K1_DokoTaten", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "K1_DokoTaten", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K1_Tako", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "K1_Tako", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K2_DokoDoten", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "K2_DokoDoten", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K2_DokoTaten", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "K2_DokoTaten", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K2_Tako", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "K2_Tako", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K3_DokoDoten", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "K3_DokoDoten", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K3_DokoTaten", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "K3_DokoTaten", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K3_Tako", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "K3_Tako", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Used by Update for rows in the Modified state. It rewrites every column, not only
            ' the changed ones, and finds the row through its original key.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' RowNo appears twice: SET takes the current value and WHERE takes the original value.
            ' For example, a row loaded with RowNo 3 and edited to 4 binds @RowNo=4 and
            ' @Original_RowNo=3. The row stored under key 3 is then renumbered to 4.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [PAIDJISYA] SET [RowNo] = @RowNo, [JName] = @JName, [JKana] = @JKana, [Ub" &
                "in] = @Ubin, [Jyusyo] = @Jyusyo, [Tel] = @Tel, [Fax] = @Fax, [ZHasu] = @ZHasu, [" &
                "Hik_Kin] = @Hik_Kin, [Hik_Code] = @Hik_Code, [K1_Kin] = @K1_Kin, [K1_Code] = @K1" &
                "_Code, [K2_Kin] = @K2_Kin, [K2_Code] = @K2_Code, [K3_Kin] = @K3_Kin, [K3_Code] =" &
                " @K3_Code, [K1_DokoDoten] = @K1_DokoDoten, [K1_DokoTaten] = @K1_DokoTaten, [K1_T" &
                "ako] = @K1_Tako, [K2_DokoDoten] = @K2_DokoDoten, [K2_DokoTaten] = @K2_DokoTaten," &
                " [K2_Tako] = @K2_Tako, [K3_DokoDoten] = @K3_DokoDoten, [K3_DokoTaten] = @K3_Doko" &
                "Taten, [K3_Tako] = @K3_Tako WHERE (([RowNo] = @Original_RowNo))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' These 25 parameters mirror the insert parameters one for one, with the same types,
            ' precisions and Current version. Any type change made there must be repeated here.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RowNo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "RowNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JKana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JKana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ubin", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ubin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Jyusyo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Jyusyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tel", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ZHasu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "ZHasu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hik_Kin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Hik_Kin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hik_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Hik_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K1_Kin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "K1_Kin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K1_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "K1_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K2_Kin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "K2_Kin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K2_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "K2_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K3_Kin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "K3_Kin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K3_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "K3_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K1_DokoDoten", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "K1_DokoDoten", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K1_DokoTaten", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "K1_DokoTaten", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K1_Tako", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "K1_Tako", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K2_DokoDoten", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "K2_DokoDoten", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K2_DokoTaten", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "K2_DokoTaten", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K2_Tako", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "K2_Tako", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K3_DokoDoten", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "K3_DokoDoten", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K3_DokoTaten", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "K3_DokoTaten", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K3_Tako", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "K3_Tako", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' This is the 26th parameter and the only one that reads the Original version. It lets
            ' the WHERE clause find the database row even after the key was edited in memory.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RowNo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "RowNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' The connection string is read from the application settings when the connection is first
        ''' needed. The connection is only created here, not opened. Fill and Update open a closed
        ''' connection themselves and close it again when they finish.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.PaiderNewConnectionString
        End Sub
        
        ''' <summary>
        ''' Builds the one-element command array. New SqlCommand(0) {} declares an upper bound of 0,
        ''' so the array has exactly one slot.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' The select command takes the shared connection, so a later change through the
            ' Connection setter reaches it through the setter's loop.
            Me._commandCollection(0).Connection = Me.Connection
            ' ORDER BY RowNo makes Fill load rows in ascending key order. For example, stored keys
            ' 4, 1, 3 arrive as 1, 3, 4. The columns selected are the same 25 named in the table
            ' mapping.
            Me._commandCollection(0).CommandText = "SELECT RowNo, JName, JKana, Ubin, Jyusyo, Tel, Fax, ZHasu, Hik_Kin, Hik_Code, K1" &
                "_Kin, K1_Code, K2_Kin, K2_Code, K3_Kin, K3_Code, K1_DokoDoten, K1_DokoTaten, K1_" &
                "Tako, K2_DokoDoten, K2_DokoTaten, K2_Tako, K3_DokoDoten, K3_DokoTaten, K3_Tako F" &
                "ROM PAIDJISYA ORDER BY RowNo"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' DataObjectMethod with Fill and True marks this as the default fill method for
        ''' design-time data tools. DebuggerNonUserCode makes the debugger step over it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PaiderNewDataSet.PAIDJISYADataTable) As Integer
            ' The select command is assigned on every call rather than once in InitAdapter. This
            ' keeps the adapter's SelectCommand pointing at the collection's command, which is the
            ' one the Connection setter rebinds.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Passing Nothing while ClearBeforeFill is True throws a NullReferenceException here,
            ' before any database access. Clearing first means a refill replaces the table's
            ' contents rather than adding to them.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The adapter opens the connection if it is closed and closes it again afterwards. The
            ' returned count is the number of rows the adapter loaded or refreshed in the table.
            ' An empty PAIDJISYA table gives 0.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Sends all pending changes in the table back to the database and returns the number of
        ''' rows successfully written. There is no overload for a single row or a whole dataset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PaiderNewDataSet.PAIDJISYADataTable) As Integer
            ' The adapter chooses a command from each row's state. Added rows use the INSERT,
            ' Modified rows the UPDATE and Deleted rows the DELETE; unchanged rows are skipped. A
            ' command that affects zero rows raises a DBConcurrencyException. Rows written
            ' successfully have their changes accepted.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
End Namespace
