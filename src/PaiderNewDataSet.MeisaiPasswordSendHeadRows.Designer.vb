Option Strict Off
Option Explicit On

Partial Public Class PaiderNewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PAIDMEISAIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSihaKinNull()
            Me(Me.tablePAIDMEISAI.SihaKinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKjFurKinNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.KjFurKinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKjFurKinNull()
            Me(Me.tablePAIDMEISAI.KjFurKinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFuriKinNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.FuriKinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFuriKinNull()
            Me(Me.tablePAIDMEISAI.FuriKinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSihFurKinNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.SihFurKinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSihFurKinNull()
            Me(Me.tablePAIDMEISAI.SihFurKinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS_StateNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.S_StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS_StateNull()
            Me(Me.tablePAIDMEISAI.S_StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFg_TourokNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.Fg_TourokColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFg_TourokNull()
            Me(Me.tablePAIDMEISAI.Fg_TourokColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFg_SaisoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.Fg_SaisoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFg_SaisoNull()
            Me(Me.tablePAIDMEISAI.Fg_SaisoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFg_TorikesiNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.Fg_TorikesiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFg_TorikesiNull()
            Me(Me.tablePAIDMEISAI.Fg_TorikesiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSndBanNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.SndBanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSndBanNull()
            Me(Me.tablePAIDMEISAI.SndBanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSndKaisuNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.SndKaisuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSndKaisuNull()
            Me(Me.tablePAIDMEISAI.SndKaisuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSndDayNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.SndDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSndDayNull()
            Me(Me.tablePAIDMEISAI.SndDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuBanNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.TuBanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuBanNull()
            Me(Me.tablePAIDMEISAI.TuBanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTuGyoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.TuGyoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTuGyoNull()
            Me(Me.tablePAIDMEISAI.TuGyoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCT_UkDayNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.CT_UkDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCT_UkDayNull()
            Me(Me.tablePAIDMEISAI.CT_UkDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCT_HnKaisuNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.CT_HnKaisuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCT_HnKaisuNull()
            Me(Me.tablePAIDMEISAI.CT_HnKaisuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCT_UkTimeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.CT_UkTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCT_UkTimeNull()
            Me(Me.tablePAIDMEISAI.CT_UkTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCT_UkBangoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.CT_UkBangoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCT_UkBangoNull()
            Me(Me.tablePAIDMEISAI.CT_UkBangoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCT_EvidenceNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.CT_EvidenceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCT_EvidenceNull()
            Me(Me.tablePAIDMEISAI.CT_EvidenceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PAIDPASSWORDRow
        Inherits Global.System.Data.DataRow
        
        Private tablePAIDPASSWORD As PAIDPASSWORDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAIDPASSWORD = CType(Me.Table,PAIDPASSWORDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserID() As Decimal
            Get
                Return CType(Me(Me.tablePAIDPASSWORD.UserIDColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDPASSWORD.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Password() As String
            Get
                Return CType(Me(Me.tablePAIDPASSWORD.PasswordColumn),String)
            End Get
            Set
                Me(Me.tablePAIDPASSWORD.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDPASSWORD.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDPASSWORD' にある列 'UserName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDPASSWORD.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDPASSWORD.UserNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserNameNull()
            Me(Me.tablePAIDPASSWORD.UserNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PAIDSENDHEADRow
        Inherits Global.System.Data.DataRow
        
        Private tablePAIDSENDHEAD As PAIDSENDHEADDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAIDSENDHEAD = CType(Me.Table,PAIDSENDHEADDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SndBan() As Decimal
            Get
                Return CType(Me(Me.tablePAIDSENDHEAD.SndBanColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.SndBanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SndKaisu() As Decimal
            Get
                Return CType(Me(Me.tablePAIDSENDHEAD.SndKaisuColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.SndKaisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SndDay() As Date
            Get
                Return CType(Me(Me.tablePAIDSENDHEAD.SndDayColumn),Date)
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.SndDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TuBan() As Decimal
            Get
                Return CType(Me(Me.tablePAIDSENDHEAD.TuBanColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.TuBanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ban() As Decimal
            Get
                Return CType(Me(Me.tablePAIDSENDHEAD.BanColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.BanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BtCode() As Decimal
            Get
                Return CType(Me(Me.tablePAIDSENDHEAD.BtCodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.BtCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YosiCode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.YosiCodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'YosiCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.YosiCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FuriKin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.FuriKinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'FuriKin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.FuriKinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FuriKen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.FuriKenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'FuriKen' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.FuriKenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TorikumiDay() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.TorikumiDayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'TorikumiDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.TorikumiDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gengo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.GengoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'Gengo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.GengoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GenYear() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.GenYearColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'GenYear' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.GenYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GenMonth() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.GenMonthColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'GenMonth' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.GenMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GenDay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.GenDayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'GenDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.GenDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GenYobi() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.GenYobiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'GenYobi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.GenYobiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IraiDay() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.IraiDayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'IraiDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.IraiDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IGengo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.IGengoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'IGengo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.IGengoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IGenYear() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.IGenYearColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'IGenYear' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.IGenYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IGenMonth() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.IGenMonthColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'IGenMonth' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.IGenMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IGenDay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.IGenDayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'IGenDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.IGenDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IGenYobi() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.IGenYobiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'IGenYobi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.IGenYobiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FX_CpCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.FX_CpCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'FX_CpCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.FX_CpCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TbCode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.TbCodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'TbCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.TbCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BK_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.BK_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'BK_Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.BK_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BL_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.BL_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'BL_Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.BL_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Y_Code() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.Y_CodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'Y_Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.Y_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozaNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.KozaNoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'KozaNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.KozaNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozaKana() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.KozaKanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'KozaKana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.KozaKanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozaName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.KozaNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'KozaName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.KozaNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fg_Saiso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDHEAD.Fg_SaisoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDHEAD' にある列 'Fg_Saiso' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDHEAD.Fg_SaisoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYosiCodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.YosiCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYosiCodeNull()
            Me(Me.tablePAIDSENDHEAD.YosiCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFuriKinNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.FuriKinColumn)
        End Function
        
    End Class
    
End Class
