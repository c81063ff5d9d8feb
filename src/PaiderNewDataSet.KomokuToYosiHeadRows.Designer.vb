Option Strict Off
Option Explicit On


Partial Public Class PaiderNewDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PAIDKOMOKURow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Field() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDKOMOKU.FieldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDKOMOKU' にある列 'Field' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDKOMOKU.FieldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsKubunNull() As Boolean
            Return Me.IsNull(Me.tablePAIDKOMOKU.KubunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetKubunNull()
            Me(Me.tablePAIDKOMOKU.KubunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDKOMOKU.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNameNull()
            Me(Me.tablePAIDKOMOKU.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTablesNull() As Boolean
            Return Me.IsNull(Me.tablePAIDKOMOKU.TablesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTablesNull()
            Me(Me.tablePAIDKOMOKU.TablesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFieldNull() As Boolean
            Return Me.IsNull(Me.tablePAIDKOMOKU.FieldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFieldNull()
            Me(Me.tablePAIDKOMOKU.FieldColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class PAIDKUBUNRow
        Inherits Global.System.Data.DataRow
        
        Private tablePAIDKUBUN As PAIDKUBUNDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAIDKUBUN = CType(Me.Table,PAIDKUBUNDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Kubun() As Decimal
            Get
                Return CType(Me(Me.tablePAIDKUBUN.KubunColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDKUBUN.KubunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Code() As Decimal
            Get
                Return CType(Me(Me.tablePAIDKUBUN.CodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDKUBUN.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDKUBUN.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDKUBUN' にある列 'Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDKUBUN.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDKUBUN.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNameNull()
            Me(Me.tablePAIDKUBUN.NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class PAIDSITENRow
        Inherits Global.System.Data.DataRow
        
        Private tablePAIDSITEN As PAIDSITENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAIDSITEN = CType(Me.Table,PAIDSITENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BkCode() As Decimal
            Get
                Return CType(Me(Me.tablePAIDSITEN.BkCodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDSITEN.BkCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Code() As Decimal
            Get
                Return CType(Me(Me.tablePAIDSITEN.CodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDSITEN.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Kana() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSITEN.KanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSITEN' にある列 'Kana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSITEN.KanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDSITEN.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDSITEN' にある列 'Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDSITEN.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsKanaNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSITEN.KanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetKanaNull()
            Me(Me.tablePAIDSITEN.KanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDSITEN.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNameNull()
            Me(Me.tablePAIDSITEN.NameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class PAIDTRKHEADRow
        Inherits Global.System.Data.DataRow
        
        Private tablePAIDTRKHEAD As PAIDTRKHEADDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAIDTRKHEAD = CType(Me.Table,PAIDTRKHEADDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Code() As Decimal
            Get
                Return CType(Me(Me.tablePAIDTRKHEAD.CodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDTRKHEAD.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TbCode() As Decimal
            Get
                Return CType(Me(Me.tablePAIDTRKHEAD.TbCodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDTRKHEAD.TbCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SbCode() As Decimal
            Get
                Return CType(Me(Me.tablePAIDTRKHEAD.SbCodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDTRKHEAD.SbCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SbName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTRKHEAD.SbNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTRKHEAD' にある列 'SbName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTRKHEAD.SbNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BtCode() As Decimal
            Get
                Return CType(Me(Me.tablePAIDTRKHEAD.BtCodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDTRKHEAD.BtCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BtName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTRKHEAD.BtNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTRKHEAD' にある列 'BtName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTRKHEAD.BtNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property YosiName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTRKHEAD.YosiNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTRKHEAD' にある列 'YosiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTRKHEAD.YosiNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSbNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDTRKHEAD.SbNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSbNameNull()
            Me(Me.tablePAIDTRKHEAD.SbNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBtNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDTRKHEAD.BtNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBtNameNull()
            Me(Me.tablePAIDTRKHEAD.BtNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsYosiNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDTRKHEAD.YosiNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetYosiNameNull()
            Me(Me.tablePAIDTRKHEAD.YosiNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class PAIDTRKMEISAIRow
        Inherits Global.System.Data.DataRow
        
        Private tablePAIDTRKMEISAI As PAIDTRKMEISAIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAIDTRKMEISAI = CType(Me.Table,PAIDTRKMEISAIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Code() As Decimal
            Get
                Return CType(Me(Me.tablePAIDTRKMEISAI.CodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDTRKMEISAI.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Gyo() As Decimal
            Get
                Return CType(Me(Me.tablePAIDTRKMEISAI.GyoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDTRKMEISAI.GyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property G_Code() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTRKMEISAI.G_CodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTRKMEISAI' にある列 'G_Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTRKMEISAI.G_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property F_Kubun() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTRKMEISAI.F_KubunColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTRKMEISAI' にある列 'F_Kubun' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTRKMEISAI.F_KubunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property F_Code() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDTRKMEISAI.F_CodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDTRKMEISAI' にある列 'F_Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDTRKMEISAI.F_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsG_CodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDTRKMEISAI.G_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetG_CodeNull()
            Me(Me.tablePAIDTRKMEISAI.G_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsF_KubunNull() As Boolean
            Return Me.IsNull(Me.tablePAIDTRKMEISAI.F_KubunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetF_KubunNull()
            Me(Me.tablePAIDTRKMEISAI.F_KubunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsF_CodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDTRKMEISAI.F_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetF_CodeNull()
            Me(Me.tablePAIDTRKMEISAI.F_CodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class PAIDYOKINRow
        Inherits Global.System.Data.DataRow
        
        Private tablePAIDYOKIN As PAIDYOKINDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAIDYOKIN = CType(Me.Table,PAIDYOKINDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Code() As Decimal
            Get
                Return CType(Me(Me.tablePAIDYOKIN.CodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDYOKIN.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Kana() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOKIN.KanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOKIN' にある列 'Kana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOKIN.KanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOKIN.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOKIN' にある列 'Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOKIN.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RKana() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOKIN.RKanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOKIN' にある列 'RKana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOKIN.RKanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOKIN.RNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOKIN' にある列 'RName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOKIN.RNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RCode() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOKIN.RCodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOKIN' にある列 'RCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOKIN.RCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsKanaNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOKIN.KanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetKanaNull()
            Me(Me.tablePAIDYOKIN.KanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOKIN.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNameNull()
            Me(Me.tablePAIDYOKIN.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRKanaNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOKIN.RKanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRKanaNull()
            Me(Me.tablePAIDYOKIN.RKanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOKIN.RNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRNameNull()
            Me(Me.tablePAIDYOKIN.RNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRCodeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOKIN.RCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRCodeNull()
            Me(Me.tablePAIDYOKIN.RCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class PAIDYOSIHEADRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAIDYOSIHEAD = CType(Me.Table,PAIDYOSIHEADDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Code() As Decimal
            Get
                Return CType(Me(Me.tablePAIDYOSIHEAD.CodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TbCode() As Decimal
            Get
                Return CType(Me(Me.tablePAIDYOSIHEAD.TbCodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.TbCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SbCode() As Decimal
            Get
                Return CType(Me(Me.tablePAIDYOSIHEAD.SbCodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.SbCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SbName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIHEAD.SbNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIHEAD' にある列 'SbName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.SbNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BtCode() As Decimal
            Get
                Return CType(Me(Me.tablePAIDYOSIHEAD.BtCodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.BtCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BtName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIHEAD.BtNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIHEAD' にある列 'BtName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.BtNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ToCode() As Decimal
            Get
                Return CType(Me(Me.tablePAIDYOSIHEAD.ToCodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.ToCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ToName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIHEAD.ToNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIHEAD' にある列 'ToName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.ToNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property YosiName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIHEAD.YosiNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIHEAD' にある列 'YosiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.YosiNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Mei_Gyo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIHEAD.Mei_GyoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIHEAD' にある列 'Mei_Gyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.Mei_GyoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
