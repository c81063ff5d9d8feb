Option Strict Off
Option Explicit On

Partial Public Class PaiderNewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PAIDMEISAIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BK_Kana() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.BK_KanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'BK_Kana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.BK_KanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BK_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.BK_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'BK_Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.BK_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Code() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.K_CodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'K_Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.K_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.K_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'K_Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.K_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BL_Code() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.BL_CodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'BL_Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.BL_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BL_Kana() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.BL_KanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'BL_Kana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.BL_KanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BL_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.BL_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'BL_Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.BL_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Y_Code() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.Y_CodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'Y_Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.Y_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Y_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.Y_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'Y_Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.Y_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozaNo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.KozaNoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'KozaNo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.KozaNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S_Kubun() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.S_KubunColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'S_Kubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.S_KubunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S_Code() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.S_CodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'S_Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.S_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property G_Code() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.G_CodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'G_Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.G_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozaKana() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.KozaKanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'KozaKana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.KozaKanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KozaName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.KozaNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'KozaName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.KozaNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SihaKin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.SihaKinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'SihaKin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.SihaKinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KjFurKin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.KjFurKinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'KjFurKin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.KjFurKinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FuriKin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.FuriKinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'FuriKin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.FuriKinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SihFurKin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.SihFurKinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'SihFurKin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.SihFurKinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property S_State() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.S_StateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'S_State' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.S_StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fg_Tourok() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.Fg_TourokColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'Fg_Tourok' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.Fg_TourokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fg_Saiso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.Fg_SaisoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'Fg_Saiso' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.Fg_SaisoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fg_Torikesi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.Fg_TorikesiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'Fg_Torikesi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.Fg_TorikesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SndBan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.SndBanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'SndBan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.SndBanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SndKaisu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.SndKaisuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'SndKaisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.SndKaisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SndDay() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.SndDayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'SndDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.SndDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TuBan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.TuBanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'TuBan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.TuBanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TuGyo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.TuGyoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'TuGyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.TuGyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CT_UkDay() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.CT_UkDayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'CT_UkDay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.CT_UkDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CT_HnKaisu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.CT_HnKaisuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'CT_HnKaisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.CT_HnKaisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CT_UkTime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.CT_UkTimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'CT_UkTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.CT_UkTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CT_UkBango() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.CT_UkBangoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'CT_UkBango' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.CT_UkBangoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CT_Evidence() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDMEISAI.CT_EvidenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDMEISAI' にある列 'CT_Evidence' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDMEISAI.CT_EvidenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBK_CodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.BK_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBK_CodeNull()
            Me(Me.tablePAIDMEISAI.BK_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBK_KanaNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.BK_KanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBK_KanaNull()
            Me(Me.tablePAIDMEISAI.BK_KanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBK_NameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.BK_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBK_NameNull()
            Me(Me.tablePAIDMEISAI.BK_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_CodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.K_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_CodeNull()
            Me(Me.tablePAIDMEISAI.K_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK_NameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.K_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK_NameNull()
            Me(Me.tablePAIDMEISAI.K_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBL_CodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.BL_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBL_CodeNull()
            Me(Me.tablePAIDMEISAI.BL_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBL_KanaNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.BL_KanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBL_KanaNull()
            Me(Me.tablePAIDMEISAI.BL_KanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBL_NameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.BL_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBL_NameNull()
            Me(Me.tablePAIDMEISAI.BL_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsY_CodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.Y_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetY_CodeNull()
            Me(Me.tablePAIDMEISAI.Y_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsY_NameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.Y_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetY_NameNull()
            Me(Me.tablePAIDMEISAI.Y_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKozaNoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.KozaNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKozaNoNull()
            Me(Me.tablePAIDMEISAI.KozaNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS_KubunNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.S_KubunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS_KubunNull()
            Me(Me.tablePAIDMEISAI.S_KubunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsS_CodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.S_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetS_CodeNull()
            Me(Me.tablePAIDMEISAI.S_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsG_CodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.G_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetG_CodeNull()
            Me(Me.tablePAIDMEISAI.G_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKozaKanaNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.KozaKanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKozaKanaNull()
            Me(Me.tablePAIDMEISAI.KozaKanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKozaNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.KozaNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKozaNameNull()
            Me(Me.tablePAIDMEISAI.KozaNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSihaKinNull() As Boolean
            Return Me.IsNull(Me.tablePAIDMEISAI.SihaKinColumn)
        End Function
        
    End Class
    
End Class
