Option Strict Off
Option Explicit On

Namespace PaiderNewDataSetTableAdapters
    
    Partial Public Class PAIDMEISAITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Lazily built adapter that holds the mapping for all 37 columns and the insert, update
        ''' and delete commands that Update runs. Each fill method replaces its SelectCommand before
        ''' loading.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' The one connection behind the adapter's write commands and all six entries of the
        ''' command array. It is created from the settings on first read unless a caller assigns
        ''' one.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Six commands: SELECT statements at indexes 0 to 3 and DELETE statements at indexes 4 and
        ''' 5. Each public fill or delete method is tied to exactly one index, so reordering
        ''' InitCommandCollection would send calls to the wrong statement.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Consulted only by the four fill methods; the delete methods and Update ignore it.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Clearing is on by default, so each fill shows only the rows of its own query.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Building the adapter also builds its three write commands. The first read of
                ' Adapter, whether from a fill method, Update or the Connection setter, does that
                ' work once.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' A connection built here has only its connection string set and starts closed.
                ' Fill, Update and the delete methods open it when needed.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Stored before Adapter and CommandCollection are read below. If either is built
                ' for the first time during this setter, its commands take this connection through
                ' the getter.
                Me._connection = value
                ' The adapter's insert, delete and update commands are moved individually, since
                ' the command array does not contain them.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                ' Moves all six array commands, including the two DELETE statements used by
                ' DeleteQuery and DeleteSyoninQuery, so those run on the new connection as well.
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
                ' Built once; the six command objects and their parameter collections are reused
                ' across calls, and each call overwrites the parameter values it needs.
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
            ' The source name "Table" is the adapter's default result name. Mapping it to
            ' PAIDMEISAI lets rows read by any of the four SELECT statements land in the typed
            ' table.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "PAIDMEISAI"
            ' Kubn, Ban and Gyo are mapped first. Together these three columns identify a row for
            ' the generated update and delete commands.
            tableMapping.ColumnMappings.Add("Kubn", "Kubn")
            tableMapping.ColumnMappings.Add("Ban", "Ban")
            tableMapping.ColumnMappings.Add("Gyo", "Gyo")
            tableMapping.ColumnMappings.Add("BK_Code", "BK_Code")
            tableMapping.ColumnMappings.Add("BK_Kana", "BK_Kana")
            tableMapping.ColumnMappings.Add("BK_Name", "BK_Name")
            tableMapping.ColumnMappings.Add("K_Code", "K_Code")
            tableMapping.ColumnMappings.Add("K_Name", "K_Name")
            tableMapping.ColumnMappings.Add("BL_Code", "BL_Code")
            tableMapping.ColumnMappings.Add("BL_Kana", "BL_Kana")
            tableMapping.ColumnMappings.Add("BL_Name", "BL_Name")
            tableMapping.ColumnMappings.Add("Y_Code", "Y_Code")
            tableMapping.ColumnMappings.Add("Y_Name", "Y_Name")
            tableMapping.ColumnMappings.Add("KozaNo", "KozaNo")
            tableMapping.ColumnMappings.Add("S_Kubun", "S_Kubun")
            tableMapping.ColumnMappings.Add("S_Code", "S_Code")
            tableMapping.ColumnMappings.Add("G_Code", "G_Code")
            tableMapping.ColumnMappings.Add("KozaKana", "KozaKana")
            tableMapping.ColumnMappings.Add("KozaName", "KozaName")
            ' The four amount columns SihaKin, KjFurKin, FuriKin and SihFurKin are mapped by name
            ' like the rest; their twelve-digit size is set on the write parameters below.
            tableMapping.ColumnMappings.Add("SihaKin", "SihaKin")
            tableMapping.ColumnMappings.Add("KjFurKin", "KjFurKin")
            tableMapping.ColumnMappings.Add("FuriKin", "FuriKin")
            tableMapping.ColumnMappings.Add("SihFurKin", "SihFurKin")
            tableMapping.ColumnMappings.Add("S_State", "S_State")
            tableMapping.ColumnMappings.Add("Fg_Tourok", "Fg_Tourok")
            tableMapping.ColumnMappings.Add("Fg_Saiso", "Fg_Saiso")
            tableMapping.ColumnMappings.Add("Fg_Torikesi", "Fg_Torikesi")
            tableMapping.ColumnMappings.Add("SndBan", "SndBan")
            tableMapping.ColumnMappings.Add("SndKaisu", "SndKaisu")
            tableMapping.ColumnMappings.Add("SndDay", "SndDay")
            tableMapping.ColumnMappings.Add("TuBan", "TuBan")
            tableMapping.ColumnMappings.Add("TuGyo", "TuGyo")
            tableMapping.ColumnMappings.Add("CT_UkDay", "CT_UkDay")
            tableMapping.ColumnMappings.Add("CT_HnKaisu", "CT_HnKaisu")
            tableMapping.ColumnMappings.Add("CT_UkTime", "CT_UkTime")
            tableMapping.ColumnMappings.Add("CT_UkBango", "CT_UkBango")
            tableMapping.ColumnMappings.Add("CT_Evidence", "CT_Evidence")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Update runs this command for rows marked Deleted. Such rows keep only original
            ' values, so every key parameter reads DataRowVersion.Original.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' A row is deleted only when all three key columns match. Deleting a row loaded with
            ' Kubn 1, Ban 20, Gyo 3 runs WHERE Kubn = 1 AND Ban = 20 AND Gyo = 3, and never
            ' touches Gyo 4 of the same group.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [PAIDMEISAI] WHERE (([Kubn] = @Original_Kubn) AND ([Ban] = @Original" &
                "_Ban) AND ([Gyo] = @Original_Gyo))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Kubn is declared with precision 1, a single digit from 0 to 9.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Kubn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Kubn", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Ban allows up to eight digits, so the largest value is 99999999.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ban", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Ban", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Gyo allows up to five digits, up to 99999.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Gyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Gyo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Update runs this command for rows marked Added. Every parameter reads the Current
            ' version of its same-named column.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Lists all 37 columns and 37 placeholders in the same order, so a new insert writes
            ' every mapped column, key columns included.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [PAIDMEISAI] ([Kubn], [Ban], [Gyo], [BK_Code], [BK_Kana], [BK_Name]," &
                " [K_Code], [K_Name], [BL_Code], [BL_Kana], [BL_Name], [Y_Code], [Y_Name], [KozaN" &
                "o], [S_Kubun], [S_Code], [G_Code], [KozaKana], [KozaName], [SihaKin], [KjFurKin]" &
                ", [FuriKin], [SihFurKin], [S_State], [Fg_Tourok], [Fg_Saiso], [Fg_Torikesi], [Sn" &
                "dBan], [SndKaisu], [SndDay], [TuBan], [TuGyo], [CT_UkDay], [CT_HnKaisu], [CT_UkT" &
                "ime], [CT_UkBango], [CT_Evidence]) VALUES (@Kubn, @Ban, @Gyo, @BK_Code, @BK_Kana" &
                ", @BK_Name, @K_Code, @K_Name, @BL_Code, @BL_Kana, @BL_Name, @Y_Code, @Y_Name, @K" &
                "ozaNo, @S_Kubun, @S_Code, @G_Code, @KozaKana, @KozaName, @SihaKin, @KjFurKin, @F" &
                "uriKin, @SihFurKin, @S_State, @Fg_Tourok, @Fg_Saiso, @Fg_Torikesi, @SndBan, @Snd" &
                "Kaisu, @SndDay, @TuBan, @TuGyo, @CT_UkDay, @CT_HnKaisu, @CT_UkTime, @CT_UkBango," &
                " @CT_Evidence)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' The key parameters repeat the precisions of the delete command: 1, 8 and 5 digits
            ' for Kubn, Ban and Gyo.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Kubn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Kubn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ban", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Ban", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Gyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Gyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' BK_Code and BL_Code are four-digit codes, while K_Code below has two digits and
            ' Y_Code one.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BK_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "BK_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' VarChar parameters are declared with size 0, so SqlClient sizes each value from its
            ' actual length when the command runs.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BK_Kana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BK_Kana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BK_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BK_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "K_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "K_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BL_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "BL_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BL_Kana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BL_Kana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BL_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BL_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Y_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Y_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Y_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Y_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' KozaNo allows eight digits.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KozaNo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "KozaNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_Kubun", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "S_Kubun", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' S_Code allows six digits and G_Code five; S_Kubun above allows one.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "S_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "G_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KozaKana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KozaKana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KozaName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KozaName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The amount columns use precision 12 and scale 0, whole numbers up to 999999999999,
            ' twelve nines.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SihaKin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "SihaKin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KjFurKin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "KjFurKin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FuriKin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "FuriKin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SihFurKin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "SihFurKin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' S_State and the three Fg_ columns are single-digit decimals, 0 to 9.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_State", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "S_State", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fg_Tourok", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Fg_Tourok", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fg_Saiso", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Fg_Saiso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fg_Torikesi", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Fg_Torikesi", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' SndBan has eight digits and SndKaisu three. FillBySameMeisai filters on these two
            ' together with TuBan and TuGyo.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "SndBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndKaisu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "SndKaisu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' SndDay and CT_UkDay are the only DateTime parameters; every other non-text column is
            ' a whole-number decimal.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndDay", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SndDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "TuBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuGyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "TuGyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CT_UkDay", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CT_UkDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' CT_HnKaisu allows three digits and CT_UkTime six.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CT_HnKaisu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "CT_HnKaisu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CT_UkTime", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CT_UkTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CT_UkBango", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CT_UkBango", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CT_Evidence", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CT_Evidence", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Update runs this command for rows marked Modified.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' SET assigns all 37 columns from current values, key columns included, while WHERE
            ' finds the row by its original key. A row loaded as Gyo 3 and edited to Gyo 4 runs
            ' SET [Gyo] = 4 WHERE Kubn, Ban and Gyo equal their loaded values 1, 20 and 3.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [PAIDMEISAI] SET [Kubn] = @Kubn, [Ban] = @Ban, [Gyo] = @Gyo, [BK_Code] = " &
                "@BK_Code, [BK_Kana] = @BK_Kana, [BK_Name] = @BK_Name, [K_Code] = @K_Code, [K_Nam" &
                "e] = @K_Name, [BL_Code] = @BL_Code, [BL_Kana] = @BL_Kana, [BL_Name] = @BL_Name, " &
                "[Y_Code] = @Y_Code, [Y_Name] = @Y_Name, [KozaNo] = @KozaNo, [S_Kubun] = @S_Kubun" &
                ", [S_Code] = @S_Code, [G_Code] = @G_Code, [KozaKana] = @KozaKana, [KozaName] = @" &
                "KozaName, [SihaKin] = @SihaKin, [KjFurKin] = @KjFurKin, [FuriKin] = @FuriKin, [S" &
                "ihFurKin] = @SihFurKin, [S_State] = @S_State, [Fg_Tourok] = @Fg_Tourok, [Fg_Sais" &
                "o] = @Fg_Saiso, [Fg_Torikesi] = @Fg_Torikesi, [SndBan] = @SndBan, [SndKaisu] = @" &
                "SndKaisu, [SndDay] = @SndDay, [TuBan] = @TuBan, [TuGyo] = @TuGyo, [CT_UkDay] = @" &
                "CT_UkDay, [CT_HnKaisu] = @CT_HnKaisu, [CT_UkTime] = @CT_UkTime, [CT_UkBango] = @" &
                "CT_UkBango, [CT_Evidence] = @CT_Evidence WHERE (([Kubn] = @Original_Kubn) AND ([" &
                "Ban] = @Original_Ban) AND ([Gyo] = @Original_Gyo))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The 37 current-value parameters mirror the insert command's list, with the same
            ' precisions.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Kubn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Kubn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ban", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Ban", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Gyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Gyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BK_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "BK_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BK_Kana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BK_Kana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BK_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BK_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "K_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@K_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "K_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BL_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "BL_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BL_Kana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BL_Kana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BL_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BL_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Y_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Y_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Y_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Y_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KozaNo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "KozaNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_Kubun", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "S_Kubun", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "S_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@G_Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "G_Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KozaKana", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KozaKana", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KozaName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KozaName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SihaKin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "SihaKin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KjFurKin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "KjFurKin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FuriKin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "FuriKin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SihFurKin", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "SihFurKin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_State", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "S_State", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fg_Tourok", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Fg_Tourok", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fg_Saiso", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Fg_Saiso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fg_Torikesi", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Fg_Torikesi", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "SndBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndKaisu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "SndKaisu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndDay", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SndDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "TuBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuGyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "TuGyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CT_UkDay", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CT_UkDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CT_HnKaisu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "CT_HnKaisu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CT_UkTime", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "CT_UkTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CT_UkBango", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CT_UkBango", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CT_Evidence", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CT_Evidence", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The three Original_ parameters come after the current ones and read
            ' DataRowVersion.Original, feeding the WHERE clause. Pointing them at Current would
            ' make an edited key search for a row that does not exist yet.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Kubn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Kubn", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ban", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Ban", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Gyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Gyo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' Uses the same settings entry as the other adapters in this namespace, so all of them
            ' reach the same database unless a caller replaces a connection.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.PaiderNewConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' Upper bound 5 gives six slots, indexes 0 through 5.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(5) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Index 0, used by FillBy: every row of one Kubn and Ban group, ordered by Gyo.
            Me._commandCollection(0).CommandText = "SELECT Kubn, Ban, Gyo, BK_Code, BK_Kana, BK_Name, K_Code, K_Name, BL_Code, BL_Ka" &
                "na, BL_Name, Y_Code, Y_Name, KozaNo, S_Kubun, S_Code, G_Code, KozaKana, KozaName" &
                ", SihaKin, KjFurKin, FuriKin, SihFurKin, S_State, Fg_Tourok, Fg_Saiso, Fg_Torike" &
                "si, SndBan, SndKaisu, SndDay, TuBan, TuGyo, CT_UkDay, CT_HnKaisu, CT_UkTime, CT_" &
                "UkBango, CT_Evidence FROM PAIDMEISAI WHERE (Kubn = @Kubn) AND (Ban = @Ban) ORDER" &
                " BY Gyo"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Added in the order FillBy writes them: Kubn at index 0, Ban at index 1.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Kubn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Kubn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ban", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Ban", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            ' Index 1, used by FillByMiSyonin: the same group as index 0, further limited to one
            ' S_State value.
            Me._commandCollection(1).CommandText = "SELECT Kubn, Ban, Gyo, BK_Code, BK_Kana, BK_Name, K_Code, K_Name, BL_Code, BL_Ka" &
                "na, BL_Name, Y_Code, Y_Name, KozaNo, S_Kubun, S_Code, G_Code, KozaKana, KozaName" &
                ", SihaKin, KjFurKin, FuriKin, SihFurKin, S_State, Fg_Tourok, Fg_Saiso, Fg_Torike" &
                "si, SndBan, SndKaisu, SndDay, TuBan, TuGyo, CT_UkDay, CT_HnKaisu, CT_UkTime, CT_" &
                "UkBango, CT_Evidence FROM PAIDMEISAI WHERE (Kubn = @Kubn) AND (Ban = @Ban) AND (" &
                "S_State = @S_State) ORDER BY Gyo"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Kubn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Kubn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ban", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Ban", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' S_State is index 2, after Kubn and Ban.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_State", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "S_State", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Index 2, used by FillByDayChange. DATEDIFF(day, SndDay, @SndDay) counts calendar-day
            ' boundaries, so a row qualifies only when its SndDay falls on an earlier day than the
            ' argument. Stored day 10 at 23:00 against day 11 at 00:01 gives 1 and matches; any
            ' time on the same day gives 0 and does not. A row with a NULL SndDay makes DATEDIFF
            ' NULL and is left out.
            Me._commandCollection(2).CommandText = "SELECT Kubn, Ban, Gyo, BK_Code, BK_Kana, BK_Name, K_Code, K_Name, BL_Code, BL_Ka" &
                "na, BL_Name, Y_Code, Y_Name, KozaNo, S_Kubun, S_Code, G_Code, KozaKana, KozaName" &
                ", SihaKin, KjFurKin, FuriKin, SihFurKin, S_State, Fg_Tourok, Fg_Saiso, Fg_Torike" &
                "si, SndBan, SndKaisu, SndDay, TuBan, TuGyo, CT_UkDay, CT_HnKaisu, CT_UkTime, CT_" &
                "UkBango, CT_Evidence FROM PAIDMEISAI WHERE (DATEDIFF(day, SndDay, @SndDay) > 0) " &
                "AND (S_State = @S_State) AND (Ban = @Ban) AND (Kubn = @Kubn) ORDER BY Gyo"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            ' Parameters follow the order of the placeholders in the text, SndDay, S_State, Ban
            ' and Kubn, which is also the order FillByDayChange writes indexes 0 to 3.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndDay", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SndDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_State", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "S_State", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ban", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Ban", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Kubn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Kubn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            ' Index 3, used by FillBySameMeisai. It filters on SndBan, SndKaisu, TuBan and TuGyo
            ' rather than the key, so the result can span several Kubn and Ban groups; ordering by
            ' all three key columns keeps it stable.
            Me._commandCollection(3).CommandText = "SELECT Kubn, Ban, Gyo, BK_Code, BK_Kana, BK_Name, K_Code, K_Name, BL_Code, BL_Ka" &
                "na, BL_Name, Y_Code, Y_Name, KozaNo, S_Kubun, S_Code, G_Code, KozaKana, KozaName" &
                ", SihaKin, KjFurKin, FuriKin, SihFurKin, S_State, Fg_Tourok, Fg_Saiso, Fg_Torike" &
                "si, SndBan, SndKaisu, SndDay, TuBan, TuGyo, CT_UkDay, CT_HnKaisu, CT_UkTime, CT_" &
                "UkBango, CT_Evidence FROM PAIDMEISAI WHERE (SndBan = @SndBan) AND (SndKaisu = @S" &
                "ndKaisu) AND (TuBan = @TuBan) AND (TuGyo = @TuGyo) ORDER BY Kubn, Ban, Gyo"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            ' Index order SndBan, SndKaisu, TuBan, TuGyo matches the writes in FillBySameMeisai.
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "SndBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SndKaisu", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "SndKaisu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuBan", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "TuBan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TuGyo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "TuGyo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 4, used by DeleteQuery, removes every row of one Kubn and Ban group in a
            ' single statement, whatever its Gyo or S_State.
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "DELETE FROM PAIDMEISAI WHERE (Kubn = @Kubn) AND (Ban = @Ban)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Kubn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Kubn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ban", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Ban", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 5, used by DeleteSyoninQuery, removes only the rows of the group that hold the
            ' given S_State and leaves the rest.
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "DELETE FROM PAIDMEISAI WHERE (Kubn = @Kubn) AND (Ban = @Ban) AND (S_State = @S_S" &
                "tate)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Kubn", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Kubn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ban", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 8, 0, "Ban", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@S_State", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "S_State", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As PaiderNewDataSet.PAIDMEISAIDataTable, ByVal Kubn As Decimal, ByVal Ban As Decimal) As Integer
            ' Every fill method sets SelectCommand first, because the last fill's query would
            ' otherwise still be installed on the shared adapter.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Kubn,Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Ban,Decimal)
            ' Clearing comes after the parameters are set but before the query runs, so a failed
            ' query leaves the table already emptied.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByMiSyonin(ByVal dataTable As PaiderNewDataSet.PAIDMEISAIDataTable, ByVal Kubn As Decimal, ByVal Ban As Decimal, ByVal S_State As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Kubn,Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Ban,Decimal)
            ' Index 2 must stay S_State; it is the third parameter added to command 1.
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(S_State,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDayChange(ByVal dataTable As PaiderNewDataSet.PAIDMEISAIDataTable, ByVal SndDay As Date, ByVal S_State As Decimal, ByVal Ban As Decimal, ByVal Kubn As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            ' Only the day of this value affects the result, since DATEDIFF compares day
            ' boundaries; a time of 00:00 and one of 23:59 on the same day select the same rows.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(SndDay,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(S_State,Decimal)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(Ban,Decimal)
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(Kubn,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySameMeisai(ByVal dataTable As PaiderNewDataSet.PAIDMEISAIDataTable, ByVal SndBan As Decimal, ByVal SndKaisu As Decimal, ByVal TuBan As Decimal, ByVal TuGyo As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(SndBan,Decimal)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(SndKaisu,Decimal)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(TuBan,Decimal)
            Me.Adapter.SelectCommand.Parameters(3).Value = CType(TuGyo,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQuery(ByVal Kubn As Decimal, ByVal Ban As Decimal) As Integer
            ' The command is taken from the array and run directly, without the adapter, because
            ' it changes data instead of loading a table.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(4)
            command.Parameters(0).Value = CType(Kubn,Decimal)
            command.Parameters(1).Value = CType(Ban,Decimal)
            ' The state is captured before anything is opened, so the Finally block can put the
            ' connection back as it was found.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' The And isolates the Open flag: a connection that is already open is used as is, and
            ' any other state leads to an Open call.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' ExecuteNonQuery returns the count of deleted rows. A group of three rows gives
                ' 3, and a group with no rows gives 0 without raising an error.
                returnValue = command.ExecuteNonQuery
            Finally
                ' The connection is closed only when it was Closed on entry, even if the statement
                ' throws. A connection the caller opened stays open for its further work.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteSyoninQuery(ByVal Kubn As Decimal, ByVal Ban As Decimal, ByVal S_State As Decimal) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(5)
            command.Parameters(0).Value = CType(Kubn,Decimal)
            command.Parameters(1).Value = CType(Ban,Decimal)
            ' S_State goes to index 2, matching the order of the three Add calls for command 5.
            command.Parameters(2).Value = CType(S_State,Decimal)
            ' Uses the same open-if-needed, close-only-if-opened-here pattern as DeleteQuery.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PaiderNewDataSet.PAIDMEISAIDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
End Namespace
