Option Strict Off
Option Explicit On

Partial Public Class PaiderNewDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PAIDHEADRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TbyName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDHEAD.TbyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDHEAD' にある列 'TbyName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDHEAD.TbyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TbKozaNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDHEAD.TbKozaNoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDHEAD' にある列 'TbKozaNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDHEAD.TbKozaNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TbKozaKana() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDHEAD.TbKozaKanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDHEAD' にある列 'TbKozaKana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDHEAD.TbKozaKanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TbKozaName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDHEAD.TbKozaNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDHEAD' にある列 'TbKozaName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDHEAD.TbKozaNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tekiyo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDHEAD.TekiyoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDHEAD' にある列 'Tekiyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDHEAD.TekiyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FuriKin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDHEAD.FuriKinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDHEAD' にある列 'FuriKin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDHEAD.FuriKinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FuriSu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDHEAD.FuriSuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDHEAD' にある列 'FuriSu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDHEAD.FuriSuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIraiDayNull() As Boolean
            Return Me.IsNull(Me.tablePAIDHEAD.IraiDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIraiDayNull()
            Me(Me.tablePAIDHEAD.IraiDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSbNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDHEAD.SbNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSbNameNull()
            Me(Me.tablePAIDHEAD.SbNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBtNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDHEAD.BtNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBtNameNull()
            Me(Me.tablePAIDHEAD.BtNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsToNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDHEAD.ToNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetToNameNull()
            Me(Me.tablePAIDHEAD.ToNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTbkCodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDHEAD.TbkCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTbkCodeNull()
            Me(Me.tablePAIDHEAD.TbkCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTbkKanaNull() As Boolean
            Return Me.IsNull(Me.tablePAIDHEAD.TbkKanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTbkKanaNull()
            Me(Me.tablePAIDHEAD.TbkKanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTbkNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDHEAD.TbkNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTbkNameNull()
            Me(Me.tablePAIDHEAD.TbkNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTbsCodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDHEAD.TbsCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTbsCodeNull()
            Me(Me.tablePAIDHEAD.TbsCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTbsKanaNull() As Boolean
            Return Me.IsNull(Me.tablePAIDHEAD.TbsKanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTbsKanaNull()
            Me(Me.tablePAIDHEAD.TbsKanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTbsNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDHEAD.TbsNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTbsNameNull()
            Me(Me.tablePAIDHEAD.TbsNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTbyCodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDHEAD.TbyCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTbyCodeNull()
            Me(Me.tablePAIDHEAD.TbyCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTbyNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDHEAD.TbyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTbyNameNull()
            Me(Me.tablePAIDHEAD.TbyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTbKozaNoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDHEAD.TbKozaNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTbKozaNoNull()
            Me(Me.tablePAIDHEAD.TbKozaNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTbKozaKanaNull() As Boolean
            Return Me.IsNull(Me.tablePAIDHEAD.TbKozaKanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTbKozaKanaNull()
            Me(Me.tablePAIDHEAD.TbKozaKanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTbKozaNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDHEAD.TbKozaNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTbKozaNameNull()
            Me(Me.tablePAIDHEAD.TbKozaNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTekiyoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDHEAD.TekiyoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTekiyoNull()
            Me(Me.tablePAIDHEAD.TekiyoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFuriKinNull() As Boolean
            Return Me.IsNull(Me.tablePAIDHEAD.FuriKinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFuriKinNull()
            Me(Me.tablePAIDHEAD.FuriKinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFuriSuNull() As Boolean
            Return Me.IsNull(Me.tablePAIDHEAD.FuriSuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFuriSuNull()
            Me(Me.tablePAIDHEAD.FuriSuColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PAIDTORIRow
        Inherits Global.System.Data.DataRow
        
        Private tablePAIDTORI As PAIDTORIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAIDTORI = CType(Me.Table,PAIDTORIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As Decimal
            Get
                Return CType(Me(Me.tablePAIDTORI.CodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDTORI.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kana() As String
            Get
                Return CType(Me(Me.tablePAIDTORI.KanaColumn),String)
            End Get
            Set
                Me(Me.tablePAIDTORI.KanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tablePAIDTORI.NameColumn),String)
            End Get
            Set
                Me(Me.tablePAIDTORI.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ubin() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.UbinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'Ubin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.UbinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jyusyo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.JyusyoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'Jyusyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.JyusyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'Tel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'Fax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BK_Code() As Decimal
            Get
                Return CType(Me(Me.tablePAIDTORI.BK_CodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDTORI.BK_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BL_Code() As Decimal
            Get
                Return CType(Me(Me.tablePAIDTORI.BL_CodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDTORI.BL_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Y_Code() As Decimal
            Get
                Return CType(Me(Me.tablePAIDTORI.Y_CodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDTORI.Y_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozaNo() As Decimal
            Get
                Return CType(Me(Me.tablePAIDTORI.KozaNoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDTORI.KozaNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozaKana() As String
            Get
                Return CType(Me(Me.tablePAIDTORI.KozaKanaColumn),String)
            End Get
            Set
                Me(Me.tablePAIDTORI.KozaKanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozaName() As String
            Get
                Return CType(Me(Me.tablePAIDTORI.KozaNameColumn),String)
            End Get
            Set
                Me(Me.tablePAIDTORI.KozaNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FD_Umu() As Decimal
            Get
                Return CType(Me(Me.tablePAIDTORI.FD_UmuColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDTORI.FD_UmuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FD_CpCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FD_CpCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FD_CpCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FD_CpCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FD_FileName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FD_FileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FD_FileName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FD_FileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FD_FolderName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FD_FolderNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FD_FolderName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FD_FolderNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FX_Umu() As Decimal
            Get
                Return CType(Me(Me.tablePAIDTORI.FX_UmuColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDTORI.FX_UmuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FX_CpCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FX_CpCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FX_CpCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FX_CpCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FX_TelNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FX_TelNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FX_TelNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FX_TelNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FX_SendMax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FX_SendMaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FX_SendMax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FX_SendMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FX_TubanMax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FX_TubanMaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FX_TubanMax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FX_TubanMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FX_SgTrkMax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FX_SgTrkMaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FX_SgTrkMax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FX_SgTrkMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FX_KyTrkMax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FX_KyTrkMaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FX_KyTrkMax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FX_KyTrkMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FX_StartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FX_StartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FX_StartTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FX_StartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FX_EndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FX_EndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FX_EndTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FX_EndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FX_SndMaxOneCal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FX_SndMaxOneCalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FX_SndMaxOneCal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FX_SndMaxOneCalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hik_Kin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.Hik_KinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'Hik_Kin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.Hik_KinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hik_Code() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.Hik_CodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'Hik_Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.Hik_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K1_Kin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.K1_KinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'K1_Kin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.K1_KinColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
