Option Strict Off
Option Explicit On

Partial Public Class PaiderNewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PAIDTORIRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K1_Code() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.K1_CodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'K1_Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.K1_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K2_Kin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.K2_KinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'K2_Kin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.K2_KinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K2_Code() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.K2_CodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'K2_Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.K2_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K3_Kin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.K3_KinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'K3_Kin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.K3_KinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K3_Code() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.K3_CodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'K3_Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.K3_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FD_K1_DokoDoten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FD_K1_DokoDotenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FD_K1_DokoDoten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FD_K1_DokoDotenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FD_K1_DokoTaten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FD_K1_DokoTatenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FD_K1_DokoTaten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FD_K1_DokoTatenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FD_K1_Tako() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FD_K1_TakoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FD_K1_Tako' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FD_K1_TakoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FD_K2_DokoDoten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FD_K2_DokoDotenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FD_K2_DokoDoten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FD_K2_DokoDotenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FD_K2_DokoTaten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FD_K2_DokoTatenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FD_K2_DokoTaten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FD_K2_DokoTatenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FD_K2_Tako() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FD_K2_TakoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FD_K2_Tako' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FD_K2_TakoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FD_K3_DokoDoten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FD_K3_DokoDotenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FD_K3_DokoDoten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FD_K3_DokoDotenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FD_K3_DokoTaten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FD_K3_DokoTatenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FD_K3_DokoTaten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FD_K3_DokoTatenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FD_K3_Tako() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FD_K3_TakoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FD_K3_Tako' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FD_K3_TakoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX_K1_DokoDoten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FAX_K1_DokoDotenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FAX_K1_DokoDoten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FAX_K1_DokoDotenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX_K1_DokoTaten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FAX_K1_DokoTatenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FAX_K1_DokoTaten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FAX_K1_DokoTatenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX_K1_Tako() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FAX_K1_TakoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FAX_K1_Tako' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FAX_K1_TakoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX_K2_DokoDoten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FAX_K2_DokoDotenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FAX_K2_DokoDoten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FAX_K2_DokoDotenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX_K2_DokoTaten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FAX_K2_DokoTatenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FAX_K2_DokoTaten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FAX_K2_DokoTatenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX_K2_Tako() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FAX_K2_TakoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FAX_K2_Tako' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FAX_K2_TakoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX_K3_DokoDoten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FAX_K3_DokoDotenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FAX_K3_DokoDoten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FAX_K3_DokoDotenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX_K3_DokoTaten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FAX_K3_DokoTatenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FAX_K3_DokoTaten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FAX_K3_DokoTatenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX_K3_Tako() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.FAX_K3_TakoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'FAX_K3_Tako' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.FAX_K3_TakoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PA_K1_DokoDoten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.PA_K1_DokoDotenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'PA_K1_DokoDoten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.PA_K1_DokoDotenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PA_K1_DokoTaten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.PA_K1_DokoTatenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'PA_K1_DokoTaten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.PA_K1_DokoTatenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PA_K1_Tako() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.PA_K1_TakoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'PA_K1_Tako' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.PA_K1_TakoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PA_K2_DokoDoten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.PA_K2_DokoDotenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'PA_K2_DokoDoten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.PA_K2_DokoDotenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PA_K2_DokoTaten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.PA_K2_DokoTatenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'PA_K2_DokoTaten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.PA_K2_DokoTatenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PA_K2_Tako() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.PA_K2_TakoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'PA_K2_Tako' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.PA_K2_TakoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PA_K3_DokoDoten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.PA_K3_DokoDotenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'PA_K3_DokoDoten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.PA_K3_DokoDotenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PA_K3_DokoTaten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.PA_K3_DokoTatenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'PA_K3_DokoTaten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.PA_K3_DokoTatenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PA_K3_Tako() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.PA_K3_TakoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'PA_K3_Tako' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.PA_K3_TakoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataLeng() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.DataLengColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'DataLeng' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.DataLengColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CrLfUmu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.CrLfUmuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'CrLfUmu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.CrLfUmuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EofUmu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTORI.EofUmuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTORI' にある列 'EofUmu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTORI.EofUmuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUbinNull() As Boolean
            Return Me.IsNull(Me.tablePAIDTORI.UbinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUbinNull()
            Me(Me.tablePAIDTORI.UbinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJyusyoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDTORI.JyusyoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJyusyoNull()
            Me(Me.tablePAIDTORI.JyusyoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelNull() As Boolean
            Return Me.IsNull(Me.tablePAIDTORI.TelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelNull()
            Me(Me.tablePAIDTORI.TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tablePAIDTORI.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tablePAIDTORI.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFD_CpCodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDTORI.FD_CpCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFD_CpCodeNull()
            Me(Me.tablePAIDTORI.FD_CpCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFD_FileNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDTORI.FD_FileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFD_FileNameNull()
            Me(Me.tablePAIDTORI.FD_FileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFD_FolderNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDTORI.FD_FolderNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFD_FolderNameNull()
            Me(Me.tablePAIDTORI.FD_FolderNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFX_CpCodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDTORI.FX_CpCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFX_CpCodeNull()
            Me(Me.tablePAIDTORI.FX_CpCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFX_TelNoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDTORI.FX_TelNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFX_TelNoNull()
            Me(Me.tablePAIDTORI.FX_TelNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFX_SendMaxNull() As Boolean
            Return Me.IsNull(Me.tablePAIDTORI.FX_SendMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFX_SendMaxNull()
            Me(Me.tablePAIDTORI.FX_SendMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFX_TubanMaxNull() As Boolean
            Return Me.IsNull(Me.tablePAIDTORI.FX_TubanMaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFX_TubanMaxNull()
            Me(Me.tablePAIDTORI.FX_TubanMaxColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
