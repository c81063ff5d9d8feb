Partial Public Class PaiderNewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PAIDYOSIHEADRow
        Inherits Global.System.Data.DataRow
        
        Private tablePAIDYOSIHEAD As PAIDYOSIHEADDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mei_Ret() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIHEAD.Mei_RetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIHEAD' にある列 'Mei_Ret' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.Mei_RetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mei_Sosu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIHEAD.Mei_SosuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIHEAD' にある列 'Mei_Sosu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.Mei_SosuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mh_TatKan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIHEAD.Mh_TatKanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIHEAD' にある列 'Mh_TatKan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.Mh_TatKanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mh_YokKan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIHEAD.Mh_YokKanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIHEAD' にある列 'Mh_YokKan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.Mh_YokKanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mh_Colps() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIHEAD.Mh_ColpsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIHEAD' にある列 'Mh_Colps' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.Mh_ColpsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YosiSize() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIHEAD.YosiSizeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIHEAD' にある列 'YosiSize' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.YosiSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YosiLeioutFile() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIHEAD.YosiLeioutFileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIHEAD' にある列 'YosiLeioutFile' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.YosiLeioutFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ks_Doko() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIHEAD.Ks_DokoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIHEAD' にある列 'Ks_Doko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.Ks_DokoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ks_Ginko() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIHEAD.Ks_GinkoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIHEAD' にある列 'Ks_Ginko' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.Ks_GinkoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ks_Sinkin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIHEAD.Ks_SinkinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIHEAD' にある列 'Ks_Sinkin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.Ks_SinkinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ks_Sinso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIHEAD.Ks_SinsoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIHEAD' にある列 'Ks_Sinso' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.Ks_SinsoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ks_Nokyo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIHEAD.Ks_NokyoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIHEAD' にある列 'Ks_Nokyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.Ks_NokyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ks_Sonta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIHEAD.Ks_SontaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIHEAD' にある列 'Ks_Sonta' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.Ks_SontaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SndTaniKbn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIHEAD.SndTaniKbnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIHEAD' にある列 'SndTaniKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.SndTaniKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SndGyoKbn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIHEAD.SndGyoKbnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIHEAD' にある列 'SndGyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIHEAD.SndGyoKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSbNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIHEAD.SbNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSbNameNull()
            Me(Me.tablePAIDYOSIHEAD.SbNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBtNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIHEAD.BtNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBtNameNull()
            Me(Me.tablePAIDYOSIHEAD.BtNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsToNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIHEAD.ToNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetToNameNull()
            Me(Me.tablePAIDYOSIHEAD.ToNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYosiNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIHEAD.YosiNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYosiNameNull()
            Me(Me.tablePAIDYOSIHEAD.YosiNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMei_GyoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIHEAD.Mei_GyoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMei_GyoNull()
            Me(Me.tablePAIDYOSIHEAD.Mei_GyoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMei_RetNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIHEAD.Mei_RetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMei_RetNull()
            Me(Me.tablePAIDYOSIHEAD.Mei_RetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMei_SosuNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIHEAD.Mei_SosuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMei_SosuNull()
            Me(Me.tablePAIDYOSIHEAD.Mei_SosuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMh_TatKanNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIHEAD.Mh_TatKanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMh_TatKanNull()
            Me(Me.tablePAIDYOSIHEAD.Mh_TatKanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMh_YokKanNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIHEAD.Mh_YokKanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMh_YokKanNull()
            Me(Me.tablePAIDYOSIHEAD.Mh_YokKanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMh_ColpsNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIHEAD.Mh_ColpsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMh_ColpsNull()
            Me(Me.tablePAIDYOSIHEAD.Mh_ColpsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYosiSizeNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIHEAD.YosiSizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYosiSizeNull()
            Me(Me.tablePAIDYOSIHEAD.YosiSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYosiLeioutFileNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIHEAD.YosiLeioutFileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYosiLeioutFileNull()
            Me(Me.tablePAIDYOSIHEAD.YosiLeioutFileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKs_DokoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIHEAD.Ks_DokoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKs_DokoNull()
            Me(Me.tablePAIDYOSIHEAD.Ks_DokoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKs_GinkoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIHEAD.Ks_GinkoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKs_GinkoNull()
            Me(Me.tablePAIDYOSIHEAD.Ks_GinkoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKs_SinkinNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIHEAD.Ks_SinkinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKs_SinkinNull()
            Me(Me.tablePAIDYOSIHEAD.Ks_SinkinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKs_SinsoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIHEAD.Ks_SinsoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKs_SinsoNull()
            Me(Me.tablePAIDYOSIHEAD.Ks_SinsoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKs_NokyoNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIHEAD.Ks_NokyoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKs_NokyoNull()
            Me(Me.tablePAIDYOSIHEAD.Ks_NokyoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKs_SontaNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIHEAD.Ks_SontaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKs_SontaNull()
            Me(Me.tablePAIDYOSIHEAD.Ks_SontaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSndTaniKbnNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIHEAD.SndTaniKbnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSndTaniKbnNull()
            Me(Me.tablePAIDYOSIHEAD.SndTaniKbnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSndGyoKbnNull() As Boolean
            Return Me.IsNull(Me.tablePAIDYOSIHEAD.SndGyoKbnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSndGyoKbnNull()
            Me(Me.tablePAIDYOSIHEAD.SndGyoKbnColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PAIDYOSIMEISAIRow
        Inherits Global.System.Data.DataRow
        
        Private tablePAIDYOSIMEISAI As PAIDYOSIMEISAIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAIDYOSIMEISAI = CType(Me.Table,PAIDYOSIMEISAIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As Decimal
            Get
                Return CType(Me(Me.tablePAIDYOSIMEISAI.CodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDYOSIMEISAI.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gyo() As Decimal
            Get
                Return CType(Me(Me.tablePAIDYOSIMEISAI.GyoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDYOSIMEISAI.GyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YosiLayoutKbn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIMEISAI.YosiLayoutKbnColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIMEISAI' にある列 'YosiLayoutKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIMEISAI.YosiLayoutKbnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property I_Code() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIMEISAI.I_CodeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIMEISAI' にある列 'I_Code' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIMEISAI.I_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cl_Colps() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIMEISAI.Cl_ColpsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIMEISAI' にある列 'Cl_Colps' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIMEISAI.Cl_ColpsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ws_Top() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIMEISAI.Ws_TopColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIMEISAI' にある列 'Ws_Top' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIMEISAI.Ws_TopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ws_Left() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIMEISAI.Ws_LeftColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIMEISAI' にある列 'Ws_Left' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIMEISAI.Ws_LeftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ws_Height() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIMEISAI.Ws_HeightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIMEISAI' にある列 'Ws_Height' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIMEISAI.Ws_HeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ws_Width() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIMEISAI.Ws_WidthColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIMEISAI' にある列 'Ws_Width' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIMEISAI.Ws_WidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rp_Kaisu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIMEISAI.Rp_KaisuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIMEISAI' にある列 'Rp_Kaisu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIMEISAI.Rp_KaisuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rp_Kan() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIMEISAI.Rp_KanColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIMEISAI' にある列 'Rp_Kan' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIMEISAI.Rp_KanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fn_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIMEISAI.Fn_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIMEISAI' にある列 'Fn_Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIMEISAI.Fn_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fn_Size() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDYOSIMEISAI.Fn_SizeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDYOSIMEISAI' にある列 'Fn_Size' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDYOSIMEISAI.Fn_SizeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
