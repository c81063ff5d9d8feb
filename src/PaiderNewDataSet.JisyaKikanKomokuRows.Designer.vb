Option Strict Off
Option Explicit On

Partial Public Class PaiderNewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PAIDJISYARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hik_Code() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.Hik_CodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'Hik_Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.Hik_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K1_Kin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.K1_KinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'K1_Kin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.K1_KinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K1_Code() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.K1_CodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'K1_Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.K1_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K2_Kin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.K2_KinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'K2_Kin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.K2_KinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K2_Code() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.K2_CodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'K2_Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.K2_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K3_Kin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.K3_KinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'K3_Kin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.K3_KinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K3_Code() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.K3_CodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'K3_Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.K3_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K1_DokoDoten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.K1_DokoDotenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'K1_DokoDoten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.K1_DokoDotenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K1_DokoTaten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.K1_DokoTatenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'K1_DokoTaten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.K1_DokoTatenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K1_Tako() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.K1_TakoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'K1_Tako' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.K1_TakoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K2_DokoDoten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.K2_DokoDotenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'K2_DokoDoten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.K2_DokoDotenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K2_DokoTaten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.K2_DokoTatenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'K2_DokoTaten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.K2_DokoTatenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K2_Tako() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.K2_TakoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'K2_Tako' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.K2_TakoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K3_DokoDoten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.K3_DokoDotenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'K3_DokoDoten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.K3_DokoDotenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K3_DokoTaten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.K3_DokoTatenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'K3_DokoTaten' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.K3_DokoTatenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property K3_Tako() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.K3_TakoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'K3_Tako' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.K3_TakoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUbinNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.UbinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUbinNull()
            Me(Me.tablePAIDJISYA.UbinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJyusyoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.JyusyoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJyusyoNull()
            Me(Me.tablePAIDJISYA.JyusyoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.TelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelNull()
            Me(Me.tablePAIDJISYA.TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tablePAIDJISYA.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZHasuNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.ZHasuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZHasuNull()
            Me(Me.tablePAIDJISYA.ZHasuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHik_KinNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.Hik_KinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHik_KinNull()
            Me(Me.tablePAIDJISYA.Hik_KinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHik_CodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.Hik_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHik_CodeNull()
            Me(Me.tablePAIDJISYA.Hik_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK1_KinNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.K1_KinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK1_KinNull()
            Me(Me.tablePAIDJISYA.K1_KinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK1_CodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.K1_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK1_CodeNull()
            Me(Me.tablePAIDJISYA.K1_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK2_KinNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.K2_KinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK2_KinNull()
            Me(Me.tablePAIDJISYA.K2_KinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK2_CodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.K2_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK2_CodeNull()
            Me(Me.tablePAIDJISYA.K2_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK3_KinNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.K3_KinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK3_KinNull()
            Me(Me.tablePAIDJISYA.K3_KinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK3_CodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.K3_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK3_CodeNull()
            Me(Me.tablePAIDJISYA.K3_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK1_DokoDotenNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.K1_DokoDotenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK1_DokoDotenNull()
            Me(Me.tablePAIDJISYA.K1_DokoDotenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK1_DokoTatenNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.K1_DokoTatenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK1_DokoTatenNull()
            Me(Me.tablePAIDJISYA.K1_DokoTatenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK1_TakoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.K1_TakoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK1_TakoNull()
            Me(Me.tablePAIDJISYA.K1_TakoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK2_DokoDotenNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.K2_DokoDotenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK2_DokoDotenNull()
            Me(Me.tablePAIDJISYA.K2_DokoDotenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK2_DokoTatenNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.K2_DokoTatenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK2_DokoTatenNull()
            Me(Me.tablePAIDJISYA.K2_DokoTatenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK2_TakoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.K2_TakoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK2_TakoNull()
            Me(Me.tablePAIDJISYA.K2_TakoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK3_DokoDotenNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.K3_DokoDotenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK3_DokoDotenNull()
            Me(Me.tablePAIDJISYA.K3_DokoDotenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK3_DokoTatenNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.K3_DokoTatenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK3_DokoTatenNull()
            Me(Me.tablePAIDJISYA.K3_DokoTatenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsK3_TakoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDJISYA.K3_TakoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetK3_TakoNull()
            Me(Me.tablePAIDJISYA.K3_TakoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PAIDKIKANRow
        Inherits Global.System.Data.DataRow
        
        Private tablePAIDKIKAN As PAIDKIKANDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAIDKIKAN = CType(Me.Table,PAIDKIKANDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As Decimal
            Get
                Return CType(Me(Me.tablePAIDKIKAN.CodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDKIKAN.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kana() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDKIKAN.KanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDKIKAN' にある列 'Kana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDKIKAN.KanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDKIKAN.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDKIKAN' にある列 'Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDKIKAN.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RKana() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDKIKAN.RKanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDKIKAN' にある列 'RKana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDKIKAN.RKanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDKIKAN.RNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDKIKAN' にある列 'RName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDKIKAN.RNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RCode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDKIKAN.RCodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDKIKAN' にある列 'RCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDKIKAN.RCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKanaNull() As Boolean
            Return Me.IsNull(Me.tablePAIDKIKAN.KanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKanaNull()
            Me(Me.tablePAIDKIKAN.KanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDKIKAN.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tablePAIDKIKAN.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRKanaNull() As Boolean
            Return Me.IsNull(Me.tablePAIDKIKAN.RKanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRKanaNull()
            Me(Me.tablePAIDKIKAN.RKanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDKIKAN.RNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRNameNull()
            Me(Me.tablePAIDKIKAN.RNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRCodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDKIKAN.RCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRCodeNull()
            Me(Me.tablePAIDKIKAN.RCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PAIDKOMOKURow
        Inherits Global.System.Data.DataRow
        
        Private tablePAIDKOMOKU As PAIDKOMOKUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAIDKOMOKU = CType(Me.Table,PAIDKOMOKUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As Decimal
            Get
                Return CType(Me(Me.tablePAIDKOMOKU.CodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDKOMOKU.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kubun() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDKOMOKU.KubunColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDKOMOKU' にある列 'Kubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDKOMOKU.KubunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDKOMOKU.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDKOMOKU' にある列 'Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDKOMOKU.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tables() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDKOMOKU.TablesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDKOMOKU' にある列 'Tables' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDKOMOKU.TablesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
