Option Strict Off
Option Explicit On

Partial Public Class PaiderNewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PAIDYOSIMEISAIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Allign() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIMEISAI.AllignColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIMEISAI' にある列 'Allign' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIMEISAI.AllignColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PageKubn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIMEISAI.PageKubnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIMEISAI' にある列 'PageKubn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIMEISAI.PageKubnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WakuKbn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIMEISAI.WakuKbnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIMEISAI' にある列 'WakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIMEISAI.WakuKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VertAllign() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIMEISAI.VertAllignColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIMEISAI' にある列 'VertAllign' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIMEISAI.VertAllignColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYosiLayoutKbnNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIMEISAI.YosiLayoutKbnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYosiLayoutKbnNull()
            Me(Me.tablePAIDYOSIMEISAI.YosiLayoutKbnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsI_CodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIMEISAI.I_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetI_CodeNull()
            Me(Me.tablePAIDYOSIMEISAI.I_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCl_ColpsNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIMEISAI.Cl_ColpsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCl_ColpsNull()
            Me(Me.tablePAIDYOSIMEISAI.Cl_ColpsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWs_TopNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIMEISAI.Ws_TopColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWs_TopNull()
            Me(Me.tablePAIDYOSIMEISAI.Ws_TopColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWs_LeftNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIMEISAI.Ws_LeftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWs_LeftNull()
            Me(Me.tablePAIDYOSIMEISAI.Ws_LeftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWs_HeightNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIMEISAI.Ws_HeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWs_HeightNull()
            Me(Me.tablePAIDYOSIMEISAI.Ws_HeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWs_WidthNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIMEISAI.Ws_WidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWs_WidthNull()
            Me(Me.tablePAIDYOSIMEISAI.Ws_WidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRp_KaisuNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIMEISAI.Rp_KaisuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRp_KaisuNull()
            Me(Me.tablePAIDYOSIMEISAI.Rp_KaisuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRp_KanNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIMEISAI.Rp_KanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRp_KanNull()
            Me(Me.tablePAIDYOSIMEISAI.Rp_KanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFn_NameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIMEISAI.Fn_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFn_NameNull()
            Me(Me.tablePAIDYOSIMEISAI.Fn_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFn_SizeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIMEISAI.Fn_SizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFn_SizeNull()
            Me(Me.tablePAIDYOSIMEISAI.Fn_SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllignNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIMEISAI.AllignColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllignNull()
            Me(Me.tablePAIDYOSIMEISAI.AllignColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPageKubnNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIMEISAI.PageKubnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPageKubnNull()
            Me(Me.tablePAIDYOSIMEISAI.PageKubnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWakuKbnNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIMEISAI.WakuKbnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWakuKbnNull()
            Me(Me.tablePAIDYOSIMEISAI.WakuKbnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVertAllignNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIMEISAI.VertAllignColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVertAllignNull()
            Me(Me.tablePAIDYOSIMEISAI.VertAllignColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PAIDSENDMEISAIRow
        Inherits Global.System.Data.DataRow
        
        Private tablePAIDSENDMEISAI As PAIDSENDMEISAIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAIDSENDMEISAI = CType(Me.Table,PAIDSENDMEISAIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SndBan() As Decimal
            Get
                Return CType(Me(Me.tablePAIDSENDMEISAI.SndBanColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDSENDMEISAI.SndBanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SndKaisu() As Decimal
            Get
                Return CType(Me(Me.tablePAIDSENDMEISAI.SndKaisuColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDSENDMEISAI.SndKaisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TuBan() As Decimal
            Get
                Return CType(Me(Me.tablePAIDSENDMEISAI.TuBanColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDSENDMEISAI.TuBanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TuGyo() As Decimal
            Get
                Return CType(Me(Me.tablePAIDSENDMEISAI.TuGyoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDSENDMEISAI.TuGyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BK_Kana() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDMEISAI.BK_KanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDMEISAI' にある列 'BK_Kana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDMEISAI.BK_KanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BK_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDMEISAI.BK_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDMEISAI' にある列 'BK_Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDMEISAI.BK_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BL_Kana() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDMEISAI.BL_KanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDMEISAI' にある列 'BL_Kana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDMEISAI.BL_KanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BL_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDMEISAI.BL_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDMEISAI' にある列 'BL_Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDMEISAI.BL_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YCode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDMEISAI.YCodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDMEISAI' にある列 'YCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDMEISAI.YCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozaNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDMEISAI.KozaNoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDMEISAI' にある列 'KozaNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDMEISAI.KozaNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozaKana() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDMEISAI.KozaKanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDMEISAI' にある列 'KozaKana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDMEISAI.KozaKanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozaName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDMEISAI.KozaNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDMEISAI' にある列 'KozaName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDMEISAI.KozaNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KCode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDMEISAI.KCodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDMEISAI' にある列 'KCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDMEISAI.KCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fg_Tourok() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDMEISAI.Fg_TourokColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDMEISAI' にある列 'Fg_Tourok' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDMEISAI.Fg_TourokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Trk_Code() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDMEISAI.Trk_CodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDMEISAI' にある列 'Trk_Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDMEISAI.Trk_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FuriKin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDMEISAI.FuriKinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDMEISAI' にある列 'FuriKin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDMEISAI.FuriKinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TkKubun() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDMEISAI.TkKubunColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDMEISAI' にある列 'TkKubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDMEISAI.TkKubunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fhoho() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSENDMEISAI.FhohoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSENDMEISAI' にある列 'Fhoho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSENDMEISAI.FhohoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBK_KanaNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDMEISAI.BK_KanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBK_KanaNull()
            Me(Me.tablePAIDSENDMEISAI.BK_KanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBK_NameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDMEISAI.BK_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBK_NameNull()
            Me(Me.tablePAIDSENDMEISAI.BK_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBL_KanaNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDMEISAI.BL_KanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBL_KanaNull()
            Me(Me.tablePAIDSENDMEISAI.BL_KanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBL_NameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDMEISAI.BL_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBL_NameNull()
            Me(Me.tablePAIDSENDMEISAI.BL_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYCodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDMEISAI.YCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYCodeNull()
            Me(Me.tablePAIDSENDMEISAI.YCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKozaNoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDMEISAI.KozaNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKozaNoNull()
            Me(Me.tablePAIDSENDMEISAI.KozaNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKozaKanaNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDMEISAI.KozaKanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKozaKanaNull()
            Me(Me.tablePAIDSENDMEISAI.KozaKanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKozaNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDMEISAI.KozaNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKozaNameNull()
            Me(Me.tablePAIDSENDMEISAI.KozaNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKCodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDMEISAI.KCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKCodeNull()
            Me(Me.tablePAIDSENDMEISAI.KCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFg_TourokNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDMEISAI.Fg_TourokColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFg_TourokNull()
            Me(Me.tablePAIDSENDMEISAI.Fg_TourokColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTrk_CodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDMEISAI.Trk_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTrk_CodeNull()
            Me(Me.tablePAIDSENDMEISAI.Trk_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFuriKinNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDMEISAI.FuriKinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFuriKinNull()
            Me(Me.tablePAIDSENDMEISAI.FuriKinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTkKubunNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDMEISAI.TkKubunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTkKubunNull()
            Me(Me.tablePAIDSENDMEISAI.TkKubunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFhohoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSENDMEISAI.FhohoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFhohoNull()
            Me(Me.tablePAIDSENDMEISAI.FhohoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PAIDMEISAIRow
        Inherits Global.System.Data.DataRow
        
        Private tablePAIDMEISAI As PAIDMEISAIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAIDMEISAI = CType(Me.Table,PAIDMEISAIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kubn() As Decimal
            Get
                Return CType(Me(Me.tablePAIDMEISAI.KubnColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDMEISAI.KubnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ban() As Decimal
            Get
                Return CType(Me(Me.tablePAIDMEISAI.BanColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDMEISAI.BanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gyo() As Decimal
            Get
                Return CType(Me(Me.tablePAIDMEISAI.GyoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDMEISAI.GyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BK_Code() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.BK_CodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'BK_Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.BK_CodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
