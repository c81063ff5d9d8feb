Option Strict Off
Option Explicit On

Namespace PaiderToriDSTableAdapters
    
    Partial Public Class PAIDTORITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Insert( _
                    ByVal Code As Decimal,  _
                    ByVal Kana As String,  _
                    ByVal Name As String,  _
                    ByVal Ubin As String,  _
                    ByVal Jyusyo As String,  _
                    ByVal Tel As String,  _
                    ByVal Fax As String,  _
                    ByVal BK_Code As Decimal,  _
                    ByVal BL_Code As Decimal,  _
                    ByVal Y_Code As Decimal,  _
                    ByVal KozaNo As Decimal,  _
                    ByVal KozaKana As String,  _
                    ByVal KozaName As String,  _
                    ByVal FD_Umu As Decimal,  _
                    ByVal FD_CpCode As String,  _
                    ByVal FD_FileName As String,  _
                    ByVal FD_FolderName As String,  _
                    ByVal FX_Umu As Decimal,  _
                    ByVal FX_CpCode As String,  _
                    ByVal FX_TelNo As String,  _
                    ByVal FX_SendMax As Global.System.Nullable(Of Decimal),  _
                    ByVal FX_TubanMax As Global.System.Nullable(Of Decimal),  _
                    ByVal FX_SgTrkMax As Global.System.Nullable(Of Decimal),  _
                    ByVal FX_KyTrkMax As Global.System.Nullable(Of Decimal),  _
                    ByVal FX_StartTime As Global.System.Nullable(Of Date),  _
                    ByVal FX_EndTime As Global.System.Nullable(Of Date),  _
                    ByVal FX_SndMaxOneCal As Global.System.Nullable(Of Decimal),  _
                    ByVal Hik_Kin As Global.System.Nullable(Of Decimal),  _
                    ByVal Hik_Code As Global.System.Nullable(Of Decimal),  _
                    ByVal K1_Kin As Global.System.Nullable(Of Decimal),  _
                    ByVal K1_Code As Global.System.Nullable(Of Decimal),  _
                    ByVal K2_Kin As Global.System.Nullable(Of Decimal),  _
                    ByVal K2_Code As Global.System.Nullable(Of Decimal),  _
                    ByVal K3_Kin As Global.System.Nullable(Of Decimal),  _
                    ByVal K3_Code As Global.System.Nullable(Of Decimal),  _
                    ByVal FD_K1_DokoDoten As Global.System.Nullable(Of Decimal),  _
                    ByVal FD_K1_DokoTaten As Global.System.Nullable(Of Decimal),  _
                    ByVal FD_K1_Tako As Global.System.Nullable(Of Decimal),  _
                    ByVal FD_K2_DokoDoten As Global.System.Nullable(Of Decimal),  _
                    ByVal FD_K2_DokoTaten As Global.System.Nullable(Of Decimal),  _
                    ByVal FD_K2_Tako As Global.System.Nullable(Of Decimal),  _
                    ByVal FD_K3_DokoDoten As Global.System.Nullable(Of Decimal),  _
                    ByVal FD_K3_DokoTaten As Global.System.Nullable(Of Decimal),  _
                    ByVal FD_K3_Tako As Global.System.Nullable(Of Decimal),  _
                    ByVal FAX_K1_DokoDoten As Global.System.Nullable(Of Decimal),  _
                    ByVal FAX_K1_DokoTaten As Global.System.Nullable(Of Decimal),  _
                    ByVal FAX_K1_Tako As Global.System.Nullable(Of Decimal),  _
                    ByVal FAX_K2_DokoDoten As Global.System.Nullable(Of Decimal),  _
                    ByVal FAX_K2_DokoTaten As Global.System.Nullable(Of Decimal),  _
                    ByVal FAX_K2_Tako As Global.System.Nullable(Of Decimal),  _
                    ByVal FAX_K3_DokoDoten As Global.System.Nullable(Of Decimal),  _
                    ByVal FAX_K3_DokoTaten As Global.System.Nullable(Of Decimal),  _
                    ByVal FAX_K3_Tako As Global.System.Nullable(Of Decimal),  _
                    ByVal PA_K1_DokoDoten As Global.System.Nullable(Of Decimal),  _
                    ByVal PA_K1_DokoTaten As Global.System.Nullable(Of Decimal),  _
                    ByVal PA_K1_Tako As Global.System.Nullable(Of Decimal),  _
                    ByVal PA_K2_DokoDoten As Global.System.Nullable(Of Decimal),  _
                    ByVal PA_K2_DokoTaten As Global.System.Nullable(Of Decimal),  _
                    ByVal PA_K2_Tako As Global.System.Nullable(Of Decimal),  _
                    ByVal PA_K3_DokoDoten As Global.System.Nullable(Of Decimal),  _
                    ByVal PA_K3_DokoTaten As Global.System.Nullable(Of Decimal),  _
                    ByVal PA_K3_Tako As Global.System.Nullable(Of Decimal),  _
                    ByVal DataLeng As Global.System.Nullable(Of Decimal),  _
                    ByVal CrLfUmu As Global.System.Nullable(Of Decimal),  _
                    ByVal EofUmu As Global.System.Nullable(Of Decimal)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Code,Decimal)
            If (Kana Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Kana")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Kana,String)
            End If
            If (Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Name")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Name,String)
            End If
            If (Ubin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Ubin,String)
            End If
            If (Jyusyo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Jyusyo,String)
            End If
            If (Tel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Tel,String)
            End If
            If (Fax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Fax,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(BK_Code,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(BL_Code,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Y_Code,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(KozaNo,Decimal)
            If (KozaKana Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KozaKana")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(KozaKana,String)
            End If
            If (KozaName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("KozaName")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(KozaName,String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(FD_Umu,Decimal)
            If (FD_CpCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(FD_CpCode,String)
            End If
            If (FD_FileName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(FD_FileName,String)
            End If
            If (FD_FolderName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(FD_FolderName,String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(FX_Umu,Decimal)
            If (FX_CpCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(FX_CpCode,String)
            End If
            If (FX_TelNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(FX_TelNo,String)
            End If
            If (FX_SendMax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(FX_SendMax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (FX_TubanMax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(FX_TubanMax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (FX_SgTrkMax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(FX_SgTrkMax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (FX_KyTrkMax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(FX_KyTrkMax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (FX_StartTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(FX_StartTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (FX_EndTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(FX_EndTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (FX_SndMaxOneCal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(FX_SndMaxOneCal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Hik_Kin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Hik_Kin.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Hik_Code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Hik_Code.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (K1_Kin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(K1_Kin.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (K1_Code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(K1_Code.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (K2_Kin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(K2_Kin.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (K2_Code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(K2_Code.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (K3_Kin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(K3_Kin.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (K3_Code.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(K3_Code.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (FD_K1_DokoDoten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(FD_K1_DokoDoten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (FD_K1_DokoTaten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(FD_K1_DokoTaten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (FD_K1_Tako.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(FD_K1_Tako.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (FD_K2_DokoDoten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(FD_K2_DokoDoten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (FD_K2_DokoTaten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(FD_K2_DokoTaten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (FD_K2_Tako.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(FD_K2_Tako.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (FD_K3_DokoDoten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(FD_K3_DokoDoten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (FD_K3_DokoTaten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(FD_K3_DokoTaten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (FD_K3_Tako.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(FD_K3_Tako.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (FAX_K1_DokoDoten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(FAX_K1_DokoDoten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (FAX_K1_DokoTaten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(FAX_K1_DokoTaten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (FAX_K1_Tako.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(FAX_K1_Tako.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (FAX_K2_DokoDoten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(FAX_K2_DokoDoten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (FAX_K2_DokoTaten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(FAX_K2_DokoTaten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (FAX_K2_Tako.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(FAX_K2_Tako.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (FAX_K3_DokoDoten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(FAX_K3_DokoDoten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (FAX_K3_DokoTaten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(FAX_K3_DokoTaten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (FAX_K3_Tako.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(FAX_K3_Tako.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (PA_K1_DokoDoten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(PA_K1_DokoDoten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (PA_K1_DokoTaten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(PA_K1_DokoTaten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (PA_K1_Tako.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(PA_K1_Tako.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (PA_K2_DokoDoten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(PA_K2_DokoDoten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (PA_K2_DokoTaten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(PA_K2_DokoTaten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (PA_K2_Tako.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(PA_K2_Tako.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (PA_K3_DokoDoten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(PA_K3_DokoDoten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (PA_K3_DokoTaten.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(PA_K3_DokoTaten.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (PA_K3_Tako.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(PA_K3_Tako.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (DataLeng.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(DataLeng.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (CrLfUmu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(CrLfUmu.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (EofUmu.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(EofUmu.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
