Option Strict Off
Option Explicit On

Partial Public Class PaiderNewDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PAIDTORIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnKana As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnUbin As Global.System.Data.DataColumn
        
        Private columnJyusyo As Global.System.Data.DataColumn
        
        Private columnTel As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnBK_Code As Global.System.Data.DataColumn
        
        Private columnBL_Code As Global.System.Data.DataColumn
        
        Private columnY_Code As Global.System.Data.DataColumn
        
        Private columnKozaNo As Global.System.Data.DataColumn
        
        Private columnKozaKana As Global.System.Data.DataColumn
        
        Private columnKozaName As Global.System.Data.DataColumn
        
        Private columnFD_Umu As Global.System.Data.DataColumn
        
        Private columnFD_CpCode As Global.System.Data.DataColumn
        
        Private columnFD_FileName As Global.System.Data.DataColumn
        
        Private columnFD_FolderName As Global.System.Data.DataColumn
        
        Private columnFX_Umu As Global.System.Data.DataColumn
        
        Private columnFX_CpCode As Global.System.Data.DataColumn
        
        Private columnFX_TelNo As Global.System.Data.DataColumn
        
        Private columnFX_SendMax As Global.System.Data.DataColumn
        
        Private columnFX_TubanMax As Global.System.Data.DataColumn
        
        Private columnFX_SgTrkMax As Global.System.Data.DataColumn
        
        Private columnFX_KyTrkMax As Global.System.Data.DataColumn
        
        Private columnFX_StartTime As Global.System.Data.DataColumn
        
        Private columnFX_EndTime As Global.System.Data.DataColumn
        
        Private columnFX_SndMaxOneCal As Global.System.Data.DataColumn
        
        Private columnHik_Kin As Global.System.Data.DataColumn
        
        Private columnHik_Code As Global.System.Data.DataColumn
        
        Private columnK1_Kin As Global.System.Data.DataColumn
        
        Private columnK1_Code As Global.System.Data.DataColumn
        
        Private columnK2_Kin As Global.System.Data.DataColumn
        
        Private columnK2_Code As Global.System.Data.DataColumn
        
        Private columnK3_Kin As Global.System.Data.DataColumn
        
        Private columnK3_Code As Global.System.Data.DataColumn
        
        Private columnFD_K1_DokoDoten As Global.System.Data.DataColumn
        
        Private columnFD_K1_DokoTaten As Global.System.Data.DataColumn
        
        Private columnFD_K1_Tako As Global.System.Data.DataColumn
        
        Private columnFD_K2_DokoDoten As Global.System.Data.DataColumn
        
        Private columnFD_K2_DokoTaten As Global.System.Data.DataColumn
        
        Private columnFD_K2_Tako As Global.System.Data.DataColumn
        
        Private columnFD_K3_DokoDoten As Global.System.Data.DataColumn
        
        Private columnFD_K3_DokoTaten As Global.System.Data.DataColumn
        
        Private columnFD_K3_Tako As Global.System.Data.DataColumn
        
        Private columnFAX_K1_DokoDoten As Global.System.Data.DataColumn
        
        Private columnFAX_K1_DokoTaten As Global.System.Data.DataColumn
        
        Private columnFAX_K1_Tako As Global.System.Data.DataColumn
        
        Private columnFAX_K2_DokoDoten As Global.System.Data.DataColumn
        
        Private columnFAX_K2_DokoTaten As Global.System.Data.DataColumn
        
        Private columnFAX_K2_Tako As Global.System.Data.DataColumn
        
        Private columnFAX_K3_DokoDoten As Global.System.Data.DataColumn
        
        Private columnFAX_K3_DokoTaten As Global.System.Data.DataColumn
        
        Private columnFAX_K3_Tako As Global.System.Data.DataColumn
        
        Private columnPA_K1_DokoDoten As Global.System.Data.DataColumn
        
        Private columnPA_K1_DokoTaten As Global.System.Data.DataColumn
        
        Private columnPA_K1_Tako As Global.System.Data.DataColumn
        
        Private columnPA_K2_DokoDoten As Global.System.Data.DataColumn
        
        Private columnPA_K2_DokoTaten As Global.System.Data.DataColumn
        
        Private columnPA_K2_Tako As Global.System.Data.DataColumn
        
        Private columnPA_K3_DokoDoten As Global.System.Data.DataColumn
        
        Private columnPA_K3_DokoTaten As Global.System.Data.DataColumn
        
        Private columnPA_K3_Tako As Global.System.Data.DataColumn
        
        Private columnDataLeng As Global.System.Data.DataColumn
        
        Private columnCrLfUmu As Global.System.Data.DataColumn
        
        Private columnEofUmu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PAIDTORI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UbinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUbin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JyusyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJyusyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BK_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBK_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BL_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBL_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Y_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnY_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KozaNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKozaNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KozaKanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKozaKana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KozaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKozaName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FD_UmuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFD_Umu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FD_CpCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFD_CpCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FD_FileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFD_FileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FD_FolderNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFD_FolderName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FX_UmuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_Umu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FX_CpCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_CpCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FX_TelNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_TelNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FX_SendMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_SendMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FX_TubanMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_TubanMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FX_SgTrkMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_SgTrkMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FX_KyTrkMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_KyTrkMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FX_StartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_StartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FX_EndTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_EndTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FX_SndMaxOneCalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_SndMaxOneCal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Hik_KinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHik_Kin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Hik_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHik_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K1_KinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK1_Kin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K1_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK1_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K2_KinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK2_Kin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K2_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK2_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K3_KinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK3_Kin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K3_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK3_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FD_K1_DokoDotenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFD_K1_DokoDoten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FD_K1_DokoTatenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFD_K1_DokoTaten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FD_K1_TakoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFD_K1_Tako
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FD_K2_DokoDotenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFD_K2_DokoDoten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FD_K2_DokoTatenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFD_K2_DokoTaten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FD_K2_TakoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFD_K2_Tako
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FD_K3_DokoDotenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFD_K3_DokoDoten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FD_K3_DokoTatenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFD_K3_DokoTaten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FD_K3_TakoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFD_K3_Tako
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAX_K1_DokoDotenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX_K1_DokoDoten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAX_K1_DokoTatenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX_K1_DokoTaten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAX_K1_TakoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX_K1_Tako
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAX_K2_DokoDotenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX_K2_DokoDoten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAX_K2_DokoTatenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX_K2_DokoTaten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAX_K2_TakoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX_K2_Tako
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAX_K3_DokoDotenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX_K3_DokoDoten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAX_K3_DokoTatenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX_K3_DokoTaten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAX_K3_TakoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX_K3_Tako
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PA_K1_DokoDotenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPA_K1_DokoDoten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PA_K1_DokoTatenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPA_K1_DokoTaten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PA_K1_TakoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPA_K1_Tako
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PA_K2_DokoDotenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPA_K2_DokoDoten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PA_K2_DokoTatenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPA_K2_DokoTaten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PA_K2_TakoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPA_K2_Tako
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PA_K3_DokoDotenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPA_K3_DokoDoten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PA_K3_DokoTatenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPA_K3_DokoTaten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PA_K3_TakoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPA_K3_Tako
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataLengColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataLeng
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CrLfUmuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrLfUmu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EofUmuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEofUmu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PAIDTORIRow
            Get
                Return CType(Me.Rows(index),PAIDTORIRow)
            End Get
        End Property
        
        Public Event PAIDTORIRowChanging As PAIDTORIRowChangeEventHandler
        
        Public Event PAIDTORIRowChanged As PAIDTORIRowChangeEventHandler
        
        Public Event PAIDTORIRowDeleting As PAIDTORIRowChangeEventHandler
        
        Public Event PAIDTORIRowDeleted As PAIDTORIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPAIDTORIRow(ByVal row As PAIDTORIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPAIDTORIRow( _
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
                    ByVal FX_SendMax As Decimal,  _
                    ByVal FX_TubanMax As Decimal,  _
                    ByVal FX_SgTrkMax As Decimal,  _
                    ByVal FX_KyTrkMax As Decimal,  _
                    ByVal FX_StartTime As Date,  _
                    ByVal FX_EndTime As Date,  _
                    ByVal FX_SndMaxOneCal As Decimal,  _
                    ByVal Hik_Kin As Decimal,  _
                    ByVal Hik_Code As Decimal,  _
                    ByVal K1_Kin As Decimal,  _
                    ByVal K1_Code As Decimal,  _
                    ByVal K2_Kin As Decimal,  _
                    ByVal K2_Code As Decimal,  _
                    ByVal K3_Kin As Decimal,  _
                    ByVal K3_Code As Decimal,  _
                    ByVal FD_K1_DokoDoten As Decimal,  _
                    ByVal FD_K1_DokoTaten As Decimal,  _
                    ByVal FD_K1_Tako As Decimal,  _
                    ByVal FD_K2_DokoDoten As Decimal,  _
                    ByVal FD_K2_DokoTaten As Decimal,  _
                    ByVal FD_K2_Tako As Decimal,  _
                    ByVal FD_K3_DokoDoten As Decimal,  _
                    ByVal FD_K3_DokoTaten As Decimal,  _
                    ByVal FD_K3_Tako As Decimal,  _
                    ByVal FAX_K1_DokoDoten As Decimal,  _
                    ByVal FAX_K1_DokoTaten As Decimal,  _
                    ByVal FAX_K1_Tako As Decimal,  _
                    ByVal FAX_K2_DokoDoten As Decimal,  _
                    ByVal FAX_K2_DokoTaten As Decimal,  _
                    ByVal FAX_K2_Tako As Decimal,  _
                    ByVal FAX_K3_DokoDoten As Decimal,  _
                    ByVal FAX_K3_DokoTaten As Decimal,  _
                    ByVal FAX_K3_Tako As Decimal,  _
                    ByVal PA_K1_DokoDoten As Decimal,  _
                    ByVal PA_K1_DokoTaten As Decimal,  _
                    ByVal PA_K1_Tako As Decimal,  _
                    ByVal PA_K2_DokoDoten As Decimal,  _
                    ByVal PA_K2_DokoTaten As Decimal,  _
                    ByVal PA_K2_Tako As Decimal,  _
                    ByVal PA_K3_DokoDoten As Decimal,  _
                    ByVal PA_K3_DokoTaten As Decimal,  _
                    ByVal PA_K3_Tako As Decimal,  _
                    ByVal DataLeng As Decimal,  _
                    ByVal CrLfUmu As Decimal,  _
                    ByVal EofUmu As Decimal) As PAIDTORIRow
            Dim rowPAIDTORIRow As PAIDTORIRow = CType(Me.NewRow,PAIDTORIRow)
            Dim columnValuesArray() As Object = New Object() {Code, Kana, Name, Ubin, Jyusyo, Tel, Fax, BK_Code, BL_Code, Y_Code, KozaNo, KozaKana, KozaName, FD_Umu, FD_CpCode, FD_FileName, FD_FolderName, FX_Umu, FX_CpCode, FX_TelNo, FX_SendMax, FX_TubanMax, FX_SgTrkMax, FX_KyTrkMax, FX_StartTime, FX_EndTime, FX_SndMaxOneCal, Hik_Kin, Hik_Code, K1_Kin, K1_Code, K2_Kin, K2_Code, K3_Kin, K3_Code, FD_K1_DokoDoten, FD_K1_DokoTaten, FD_K1_Tako, FD_K2_DokoDoten, FD_K2_DokoTaten, FD_K2_Tako, FD_K3_DokoDoten, FD_K3_DokoTaten, FD_K3_Tako, FAX_K1_DokoDoten, FAX_K1_DokoTaten, FAX_K1_Tako, FAX_K2_DokoDoten, FAX_K2_DokoTaten, FAX_K2_Tako, FAX_K3_DokoDoten, FAX_K3_DokoTaten, FAX_K3_Tako, PA_K1_DokoDoten, PA_K1_DokoTaten, PA_K1_Tako, PA_K2_DokoDoten, PA_K2_DokoTaten, PA_K2_Tako, PA_K3_DokoDoten, PA_K3_DokoTaten, PA_K3_Tako, DataLeng, CrLfUmu, EofUmu}
            rowPAIDTORIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPAIDTORIRow)
            Return rowPAIDTORIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCode(ByVal Code As Decimal) As PAIDTORIRow
            Return CType(Me.Rows.Find(New Object() {Code}),PAIDTORIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PAIDTORIDataTable = CType(MyBase.Clone,PAIDTORIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PAIDTORIDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCode = MyBase.Columns("Code")
            Me.columnKana = MyBase.Columns("Kana")
            Me.columnName = MyBase.Columns("Name")
            Me.columnUbin = MyBase.Columns("Ubin")
            Me.columnJyusyo = MyBase.Columns("Jyusyo")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnBK_Code = MyBase.Columns("BK_Code")
            Me.columnBL_Code = MyBase.Columns("BL_Code")
            Me.columnY_Code = MyBase.Columns("Y_Code")
            Me.columnKozaNo = MyBase.Columns("KozaNo")
            Me.columnKozaKana = MyBase.Columns("KozaKana")
            Me.columnKozaName = MyBase.Columns("KozaName")
            Me.columnFD_Umu = MyBase.Columns("FD_Umu")
            Me.columnFD_CpCode = MyBase.Columns("FD_CpCode")
            Me.columnFD_FileName = MyBase.Columns("FD_FileName")
            Me.columnFD_FolderName = MyBase.Columns("FD_FolderName")
            Me.columnFX_Umu = MyBase.Columns("FX_Umu")
            Me.columnFX_CpCode = MyBase.Columns("FX_CpCode")
            Me.columnFX_TelNo = MyBase.Columns("FX_TelNo")
            Me.columnFX_SendMax = MyBase.Columns("FX_SendMax")
            Me.columnFX_TubanMax = MyBase.Columns("FX_TubanMax")
            Me.columnFX_SgTrkMax = MyBase.Columns("FX_SgTrkMax")
            Me.columnFX_KyTrkMax = MyBase.Columns("FX_KyTrkMax")
            Me.columnFX_StartTime = MyBase.Columns("FX_StartTime")
            Me.columnFX_EndTime = MyBase.Columns("FX_EndTime")
            Me.columnFX_SndMaxOneCal = MyBase.Columns("FX_SndMaxOneCal")
            Me.columnHik_Kin = MyBase.Columns("Hik_Kin")
            Me.columnHik_Code = MyBase.Columns("Hik_Code")
            Me.columnK1_Kin = MyBase.Columns("K1_Kin")
            Me.columnK1_Code = MyBase.Columns("K1_Code")
            Me.columnK2_Kin = MyBase.Columns("K2_Kin")
            Me.columnK2_Code = MyBase.Columns("K2_Code")
            Me.columnK3_Kin = MyBase.Columns("K3_Kin")
            Me.columnK3_Code = MyBase.Columns("K3_Code")
            Me.columnFD_K1_DokoDoten = MyBase.Columns("FD_K1_DokoDoten")
            Me.columnFD_K1_DokoTaten = MyBase.Columns("FD_K1_DokoTaten")
            Me.columnFD_K1_Tako = MyBase.Columns("FD_K1_Tako")
            Me.columnFD_K2_DokoDoten = MyBase.Columns("FD_K2_DokoDoten")
            Me.columnFD_K2_DokoTaten = MyBase.Columns("FD_K2_DokoTaten")
            Me.columnFD_K2_Tako = MyBase.Columns("FD_K2_Tako")
            Me.columnFD_K3_DokoDoten = MyBase.Columns("FD_K3_DokoDoten")
            Me.columnFD_K3_DokoTaten = MyBase.Columns("FD_K3_DokoTaten")
            Me.columnFD_K3_Tako = MyBase.Columns("FD_K3_Tako")
            Me.columnFAX_K1_DokoDoten = MyBase.Columns("FAX_K1_DokoDoten")
            Me.columnFAX_K1_DokoTaten = MyBase.Columns("FAX_K1_DokoTaten")
            Me.columnFAX_K1_Tako = MyBase.Columns("FAX_K1_Tako")
            Me.columnFAX_K2_DokoDoten = MyBase.Columns("FAX_K2_DokoDoten")
            Me.columnFAX_K2_DokoTaten = MyBase.Columns("FAX_K2_DokoTaten")
            Me.columnFAX_K2_Tako = MyBase.Columns("FAX_K2_Tako")
            Me.columnFAX_K3_DokoDoten = MyBase.Columns("FAX_K3_DokoDoten")
            Me.columnFAX_K3_DokoTaten = MyBase.Columns("FAX_K3_DokoTaten")
            Me.columnFAX_K3_Tako = MyBase.Columns("FAX_K3_Tako")
            Me.columnPA_K1_DokoDoten = MyBase.Columns("PA_K1_DokoDoten")
            Me.columnPA_K1_DokoTaten = MyBase.Columns("PA_K1_DokoTaten")
            Me.columnPA_K1_Tako = MyBase.Columns("PA_K1_Tako")
            Me.columnPA_K2_DokoDoten = MyBase.Columns("PA_K2_DokoDoten")
            Me.columnPA_K2_DokoTaten = MyBase.Columns("PA_K2_DokoTaten")
            Me.columnPA_K2_Tako = MyBase.Columns("PA_K2_Tako")
            Me.columnPA_K3_DokoDoten = MyBase.Columns("PA_K3_DokoDoten")
            Me.columnPA_K3_DokoTaten = MyBase.Columns("PA_K3_DokoTaten")
            Me.columnPA_K3_Tako = MyBase.Columns("PA_K3_Tako")
            Me.columnDataLeng = MyBase.Columns("DataLeng")
            Me.columnCrLfUmu = MyBase.Columns("CrLfUmu")
            Me.columnEofUmu = MyBase.Columns("EofUmu")
        End Sub
        
    End Class
    
End Class
