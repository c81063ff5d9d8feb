Option Strict Off
Option Explicit On

Namespace PaiderNewDataSetTableAdapters
    
    Partial Public Class PAIDTORITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Loads rows of the PAIDTORI table into the PAIDTORIDataTable of PaiderNewDataSet, fetches
        ''' the largest Code, and sends table changes back. The connection, the adapter and an array
        ''' of three commands are created on first access by their properties. Every command in the
        ''' array is bound through the Connection property, so they share one SqlConnection built
        ''' from the PaiderNewConnectionString setting. Fill and FillBy swap a select command into
        ''' the adapter before loading, ScalarQuery runs its command directly and opens the
        ''' connection only when needed, and Update passes changes to the adapter's own commands.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Holds three commands: index 0 for Fill, 1 for FillBy and 2 for ScalarQuery.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' When True, the fill methods empty the target table first; when False, they add to its
        ''' existing rows.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Clearing before a fill is on by default.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The adapter, with any write commands it has, is made by InitAdapter on first
                ' use, so the fill methods and Update never see Nothing here.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' The connection is created on first read from settings but is not opened; each
                ' caller opens it as needed.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is set before Adapter or CommandCollection is touched, so if either
                ' has to be built now, it is built against this new connection.
                Me._connection = value
                ' Each write command is re-pointed only if the adapter has one.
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
                ' The loop covers the select commands and the MAX query. The adapter's
                ' SelectCommand is always one of these entries, so it follows too.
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
                ' The array is built once, so the @Code value FillBy sets remains in command 1
                ' between calls.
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
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' Runs only when no connection exists yet, so a connection assigned through the setter
            ' is kept.
            Me._connection.ConnectionString = My.MySettings.Default.PaiderNewConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' An upper bound of 2 gives three slots, indexes 0 to 2.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Index 0 returns every row, ordered by Code. Its column list is the same one used by
            ' index 1, so both load the table in the same shape.
            Me._commandCollection(0).CommandText = "SELECT Code, Kana, Name, Ubin, Jyusyo, Tel, Fax, BK_Code, BL_Code, Y_Code, KozaN" &
                "o, KozaKana, KozaName, FD_Umu, FD_CpCode, FD_FileName, FD_FolderName, FX_Umu, FX" &
                "_CpCode, FX_TelNo, FX_SendMax, FX_TubanMax, FX_SgTrkMax, FX_KyTrkMax, FX_StartTi" &
                "me, FX_EndTime, FX_SndMaxOneCal, Hik_Kin, Hik_Code, K1_Kin, K1_Code, K2_Kin, K2_" &
                "Code, K3_Kin, K3_Code, FD_K1_DokoDoten, FD_K1_DokoTaten, FD_K1_Tako, FD_K2_DokoD" &
                "oten, FD_K2_DokoTaten, FD_K2_Tako, FD_K3_DokoDoten, FD_K3_DokoTaten, FD_K3_Tako," &
                " FAX_K1_DokoDoten, FAX_K1_DokoTaten, FAX_K1_Tako, FAX_K2_DokoDoten, FAX_K2_DokoT" &
                "aten, FAX_K2_Tako, FAX_K3_DokoDoten, FAX_K3_DokoTaten, FAX_K3_Tako, PA_K1_DokoDo" &
                "ten, PA_K1_DokoTaten, PA_K1_Tako, PA_K2_DokoDoten, PA_K2_DokoTaten, PA_K2_Tako, " &
                "PA_K3_DokoDoten, PA_K3_DokoTaten, PA_K3_Tako, DataLeng, CrLfUmu, EofUmu FROM PAI" &
                "DTORI ORDER BY Code"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT Code, Kana, Name, Ubin, Jyusyo, Tel, Fax, BK_Code, BL_Code, Y_Code, KozaN" &
                "o, KozaKana, KozaName, FD_Umu, FD_CpCode, FD_FileName, FD_FolderName, FX_Umu, FX" &
                "_CpCode, FX_TelNo, FX_SendMax, FX_TubanMax, FX_SgTrkMax, FX_KyTrkMax, FX_StartTi" &
                "me, FX_EndTime, FX_SndMaxOneCal, Hik_Kin, Hik_Code, K1_Kin, K1_Code, K2_Kin, K2_" &
                "Code, K3_Kin, K3_Code, FD_K1_DokoDoten, FD_K1_DokoTaten, FD_K1_Tako, FD_K2_DokoD" &
                "oten, FD_K2_DokoTaten, FD_K2_Tako, FD_K3_DokoDoten, FD_K3_DokoTaten, FD_K3_Tako," &
                " FAX_K1_DokoDoten, FAX_K1_DokoTaten, FAX_K1_Tako, FAX_K2_DokoDoten, FAX_K2_DokoT" &
                "aten, FAX_K2_Tako, FAX_K3_DokoDoten, FAX_K3_DokoTaten, FAX_K3_Tako, PA_K1_DokoDo" &
                "ten, PA_K1_DokoTaten, PA_K1_Tako, PA_K2_DokoDoten, PA_K2_DokoTaten, PA_K2_Tako, " &
                "PA_K3_DokoDoten, PA_K3_DokoTaten, PA_K3_Tako, DataLeng, CrLfUmu, EofUmu FROM PAI" &
                "DTORI WHERE (Code = @Code)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' Precision 2 and scale 0 declare a whole number of at most two digits, such as 42.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Code", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Code", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' Index 2 takes no parameters and returns a single value. Over an empty table, MAX
            ' gives NULL.
            Me._commandCollection(2).CommandText = "SELECT MAX(Code) FROM PAIDTORI"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PaiderNewDataSet.PAIDTORIDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' The table is emptied before the query runs, so a failed query leaves it empty.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Fill opens and closes the connection if it was closed, and returns the number of
            ' rows loaded.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As PaiderNewDataSet.PAIDTORIDataTable, ByVal Code As Decimal) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' The value is set by position, and @Code is the only parameter of command 1.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Code,Decimal)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns 0 if no row has that Code, and in that case leaves the table empty when
            ' clearing is on.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ScalarQuery() As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' Tests the Open bit of the state flags, so the connection is opened only when the
            ' caller has not already opened it.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                ' Closes only a connection that was Closed on entry, so one the caller left open
                ' stays open. Finally keeps this true when ExecuteScalar throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' A DBNull from MAX over an empty table becomes Nothing. For example, with Codes 3 and
            ' 7 stored, the boxed 7 is returned, and with no rows, Nothing is returned.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PaiderNewDataSet.PAIDTORIDataTable) As Integer
            ' Sends Added, Modified and Deleted rows through the adapter's insert, update and
            ' delete commands, and returns the count of rows affected.
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
End Namespace
