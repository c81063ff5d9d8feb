Option Strict Off
Option Explicit On

Partial Public Class PaiderNewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PAIDSENDHEADRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFuriKinNull()
            Me(Me.tablePAIDSENDHEAD.FuriKinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFuriKenNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.FuriKenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFuriKenNull()
            Me(Me.tablePAIDSENDHEAD.FuriKenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTorikumiDayNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.TorikumiDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTorikumiDayNull()
            Me(Me.tablePAIDSENDHEAD.TorikumiDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGengoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.GengoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGengoNull()
            Me(Me.tablePAIDSENDHEAD.GengoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenYearNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.GenYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenYearNull()
            Me(Me.tablePAIDSENDHEAD.GenYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenMonthNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.GenMonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenMonthNull()
            Me(Me.tablePAIDSENDHEAD.GenMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenDayNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.GenDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenDayNull()
            Me(Me.tablePAIDSENDHEAD.GenDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenYobiNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.GenYobiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenYobiNull()
            Me(Me.tablePAIDSENDHEAD.GenYobiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIraiDayNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.IraiDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIraiDayNull()
            Me(Me.tablePAIDSENDHEAD.IraiDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIGengoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.IGengoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIGengoNull()
            Me(Me.tablePAIDSENDHEAD.IGengoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIGenYearNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.IGenYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIGenYearNull()
            Me(Me.tablePAIDSENDHEAD.IGenYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIGenMonthNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.IGenMonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIGenMonthNull()
            Me(Me.tablePAIDSENDHEAD.IGenMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIGenDayNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.IGenDayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIGenDayNull()
            Me(Me.tablePAIDSENDHEAD.IGenDayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIGenYobiNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.IGenYobiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIGenYobiNull()
            Me(Me.tablePAIDSENDHEAD.IGenYobiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFX_CpCodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.FX_CpCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFX_CpCodeNull()
            Me(Me.tablePAIDSENDHEAD.FX_CpCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTbCodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.TbCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTbCodeNull()
            Me(Me.tablePAIDSENDHEAD.TbCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBK_NameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.BK_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBK_NameNull()
            Me(Me.tablePAIDSENDHEAD.BK_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBL_NameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.BL_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBL_NameNull()
            Me(Me.tablePAIDSENDHEAD.BL_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsY_CodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.Y_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetY_CodeNull()
            Me(Me.tablePAIDSENDHEAD.Y_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKozaNoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.KozaNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKozaNoNull()
            Me(Me.tablePAIDSENDHEAD.KozaNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKozaKanaNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.KozaKanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKozaKanaNull()
            Me(Me.tablePAIDSENDHEAD.KozaKanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKozaNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.KozaNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKozaNameNull()
            Me(Me.tablePAIDSENDHEAD.KozaNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFg_SaisoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDHEAD.Fg_SaisoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFg_SaisoNull()
            Me(Me.tablePAIDSENDHEAD.Fg_SaisoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PAIDFURIRow
        Inherits Global.System.Data.DataRow
        
        Private tablePAIDFURI As PAIDFURIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAIDFURI = CType(Me.Table,PAIDFURIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kubun() As Decimal
            Get
                Return CType(Me(Me.tablePAIDFURI.KubunColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDFURI.KubunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As Decimal
            Get
                Return CType(Me(Me.tablePAIDFURI.CodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDFURI.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kana() As String
            Get
                Return CType(Me(Me.tablePAIDFURI.KanaColumn),String)
            End Get
            Set
                Me(Me.tablePAIDFURI.KanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tablePAIDFURI.NameColumn),String)
            End Get
            Set
                Me(Me.tablePAIDFURI.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ubin() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDFURI.UbinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDFURI' にある列 'Ubin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDFURI.UbinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jyusyo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDFURI.JyusyoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDFURI' にある列 'Jyusyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDFURI.JyusyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDFURI.TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDFURI' にある列 'Tel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDFURI.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDFURI.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDFURI' にある列 'Fax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDFURI.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BK_Code() As Decimal
            Get
                Return CType(Me(Me.tablePAIDFURI.BK_CodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDFURI.BK_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BL_Code() As Decimal
            Get
                Return CType(Me(Me.tablePAIDFURI.BL_CodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDFURI.BL_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Y_Code() As Decimal
            Get
                Return CType(Me(Me.tablePAIDFURI.Y_CodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDFURI.Y_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozaNo() As Decimal
            Get
                Return CType(Me(Me.tablePAIDFURI.KozaNoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDFURI.KozaNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozaKana() As String
            Get
                Return CType(Me(Me.tablePAIDFURI.KozaKanaColumn),String)
            End Get
            Set
                Me(Me.tablePAIDFURI.KozaKanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozaName() As String
            Get
                Return CType(Me(Me.tablePAIDFURI.KozaNameColumn),String)
            End Get
            Set
                Me(Me.tablePAIDFURI.KozaNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KojyoKbn() As Decimal
            Get
                Return CType(Me(Me.tablePAIDFURI.KojyoKbnColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDFURI.KojyoKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KojyoKin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDFURI.KojyoKinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDFURI' にある列 'KojyoKin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDFURI.KojyoKinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUbinNull() As Boolean
            Return Me.IsNull(Me.tablePAIDFURI.UbinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUbinNull()
            Me(Me.tablePAIDFURI.UbinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJyusyoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDFURI.JyusyoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJyusyoNull()
            Me(Me.tablePAIDFURI.JyusyoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelNull() As Boolean
            Return Me.IsNull(Me.tablePAIDFURI.TelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelNull()
            Me(Me.tablePAIDFURI.TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tablePAIDFURI.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tablePAIDFURI.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKojyoKinNull() As Boolean
            Return Me.IsNull(Me.tablePAIDFURI.KojyoKinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKojyoKinNull()
            Me(Me.tablePAIDFURI.KojyoKinColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PAIDHEADRow
        Inherits Global.System.Data.DataRow
        
        Private tablePAIDHEAD As PAIDHEADDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAIDHEAD = CType(Me.Table,PAIDHEADDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kubn() As Decimal
            Get
                Return CType(Me(Me.tablePAIDHEAD.KubnColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDHEAD.KubnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ban() As Decimal
            Get
                Return CType(Me(Me.tablePAIDHEAD.BanColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDHEAD.BanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IraiDay() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePAIDHEAD.IraiDayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDHEAD' にある列 'IraiDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDHEAD.IraiDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayDay() As Date
            Get
                Return CType(Me(Me.tablePAIDHEAD.PayDayColumn),Date)
            End Get
            Set
                Me(Me.tablePAIDHEAD.PayDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SbCode() As Decimal
            Get
                Return CType(Me(Me.tablePAIDHEAD.SbCodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDHEAD.SbCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SbName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDHEAD.SbNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDHEAD' にある列 'SbName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDHEAD.SbNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BtCode() As Decimal
            Get
                Return CType(Me(Me.tablePAIDHEAD.BtCodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDHEAD.BtCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BtName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDHEAD.BtNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDHEAD' にある列 'BtName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDHEAD.BtNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ToCode() As Decimal
            Get
                Return CType(Me(Me.tablePAIDHEAD.ToCodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDHEAD.ToCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ToName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDHEAD.ToNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDHEAD' にある列 'ToName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDHEAD.ToNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TbCode() As Decimal
            Get
                Return CType(Me(Me.tablePAIDHEAD.TbCodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDHEAD.TbCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TbkCode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDHEAD.TbkCodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDHEAD' にある列 'TbkCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDHEAD.TbkCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TbkKana() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDHEAD.TbkKanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDHEAD' にある列 'TbkKana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDHEAD.TbkKanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TbkName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDHEAD.TbkNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDHEAD' にある列 'TbkName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDHEAD.TbkNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TbsCode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDHEAD.TbsCodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDHEAD' にある列 'TbsCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDHEAD.TbsCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TbsKana() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDHEAD.TbsKanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDHEAD' にある列 'TbsKana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDHEAD.TbsKanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TbsName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDHEAD.TbsNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDHEAD' にある列 'TbsName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDHEAD.TbsNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TbyCode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDHEAD.TbyCodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDHEAD' にある列 'TbyCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDHEAD.TbyCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
