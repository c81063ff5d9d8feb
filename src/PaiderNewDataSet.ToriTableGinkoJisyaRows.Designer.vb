Option Strict Off
Option Explicit On

Partial Public Class PaiderNewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PAIDTORIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnKana = New Global.System.Data.DataColumn("Kana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKana)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnUbin = New Global.System.Data.DataColumn("Ubin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUbin)
            Me.columnJyusyo = New Global.System.Data.DataColumn("Jyusyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJyusyo)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnBK_Code = New Global.System.Data.DataColumn("BK_Code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBK_Code)
            Me.columnBL_Code = New Global.System.Data.DataColumn("BL_Code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBL_Code)
            Me.columnY_Code = New Global.System.Data.DataColumn("Y_Code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnY_Code)
            Me.columnKozaNo = New Global.System.Data.DataColumn("KozaNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaNo)
            Me.columnKozaKana = New Global.System.Data.DataColumn("KozaKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaKana)
            Me.columnKozaName = New Global.System.Data.DataColumn("KozaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaName)
            Me.columnFD_Umu = New Global.System.Data.DataColumn("FD_Umu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFD_Umu)
            Me.columnFD_CpCode = New Global.System.Data.DataColumn("FD_CpCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFD_CpCode)
            Me.columnFD_FileName = New Global.System.Data.DataColumn("FD_FileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFD_FileName)
            Me.columnFD_FolderName = New Global.System.Data.DataColumn("FD_FolderName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFD_FolderName)
            Me.columnFX_Umu = New Global.System.Data.DataColumn("FX_Umu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_Umu)
            Me.columnFX_CpCode = New Global.System.Data.DataColumn("FX_CpCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_CpCode)
            Me.columnFX_TelNo = New Global.System.Data.DataColumn("FX_TelNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_TelNo)
            Me.columnFX_SendMax = New Global.System.Data.DataColumn("FX_SendMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_SendMax)
            Me.columnFX_TubanMax = New Global.System.Data.DataColumn("FX_TubanMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_TubanMax)
            Me.columnFX_SgTrkMax = New Global.System.Data.DataColumn("FX_SgTrkMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_SgTrkMax)
            Me.columnFX_KyTrkMax = New Global.System.Data.DataColumn("FX_KyTrkMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_KyTrkMax)
            Me.columnFX_StartTime = New Global.System.Data.DataColumn("FX_StartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_StartTime)
            Me.columnFX_EndTime = New Global.System.Data.DataColumn("FX_EndTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_EndTime)
            Me.columnFX_SndMaxOneCal = New Global.System.Data.DataColumn("FX_SndMaxOneCal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_SndMaxOneCal)
            Me.columnHik_Kin = New Global.System.Data.DataColumn("Hik_Kin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHik_Kin)
            Me.columnHik_Code = New Global.System.Data.DataColumn("Hik_Code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHik_Code)
            Me.columnK1_Kin = New Global.System.Data.DataColumn("K1_Kin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK1_Kin)
            Me.columnK1_Code = New Global.System.Data.DataColumn("K1_Code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK1_Code)
            Me.columnK2_Kin = New Global.System.Data.DataColumn("K2_Kin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK2_Kin)
            Me.columnK2_Code = New Global.System.Data.DataColumn("K2_Code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK2_Code)
            Me.columnK3_Kin = New Global.System.Data.DataColumn("K3_Kin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK3_Kin)
            Me.columnK3_Code = New Global.System.Data.DataColumn("K3_Code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK3_Code)
            Me.columnFD_K1_DokoDoten = New Global.System.Data.DataColumn("FD_K1_DokoDoten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFD_K1_DokoDoten)
            Me.columnFD_K1_DokoTaten = New Global.System.Data.DataColumn("FD_K1_DokoTaten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFD_K1_DokoTaten)
            Me.columnFD_K1_Tako = New Global.System.Data.DataColumn("FD_K1_Tako", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFD_K1_Tako)
            Me.columnFD_K2_DokoDoten = New Global.System.Data.DataColumn("FD_K2_DokoDoten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFD_K2_DokoDoten)
            Me.columnFD_K2_DokoTaten = New Global.System.Data.DataColumn("FD_K2_DokoTaten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFD_K2_DokoTaten)
            Me.columnFD_K2_Tako = New Global.System.Data.DataColumn("FD_K2_Tako", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFD_K2_Tako)
            Me.columnFD_K3_DokoDoten = New Global.System.Data.DataColumn("FD_K3_DokoDoten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFD_K3_DokoDoten)
            Me.columnFD_K3_DokoTaten = New Global.System.Data.DataColumn("FD_K3_DokoTaten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFD_K3_DokoTaten)
            Me.columnFD_K3_Tako = New Global.System.Data.DataColumn("FD_K3_Tako", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFD_K3_Tako)
            Me.columnFAX_K1_DokoDoten = New Global.System.Data.DataColumn("FAX_K1_DokoDoten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX_K1_DokoDoten)
            Me.columnFAX_K1_DokoTaten = New Global.System.Data.DataColumn("FAX_K1_DokoTaten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX_K1_DokoTaten)
            Me.columnFAX_K1_Tako = New Global.System.Data.DataColumn("FAX_K1_Tako", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX_K1_Tako)
            Me.columnFAX_K2_DokoDoten = New Global.System.Data.DataColumn("FAX_K2_DokoDoten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX_K2_DokoDoten)
            Me.columnFAX_K2_DokoTaten = New Global.System.Data.DataColumn("FAX_K2_DokoTaten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX_K2_DokoTaten)
            Me.columnFAX_K2_Tako = New Global.System.Data.DataColumn("FAX_K2_Tako", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX_K2_Tako)
            Me.columnFAX_K3_DokoDoten = New Global.System.Data.DataColumn("FAX_K3_DokoDoten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX_K3_DokoDoten)
            Me.columnFAX_K3_DokoTaten = New Global.System.Data.DataColumn("FAX_K3_DokoTaten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX_K3_DokoTaten)
            Me.columnFAX_K3_Tako = New Global.System.Data.DataColumn("FAX_K3_Tako", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFAX_K3_Tako)
            Me.columnPA_K1_DokoDoten = New Global.System.Data.DataColumn("PA_K1_DokoDoten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPA_K1_DokoDoten)
            Me.columnPA_K1_DokoTaten = New Global.System.Data.DataColumn("PA_K1_DokoTaten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPA_K1_DokoTaten)
            Me.columnPA_K1_Tako = New Global.System.Data.DataColumn("PA_K1_Tako", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPA_K1_Tako)
            Me.columnPA_K2_DokoDoten = New Global.System.Data.DataColumn("PA_K2_DokoDoten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPA_K2_DokoDoten)
            Me.columnPA_K2_DokoTaten = New Global.System.Data.DataColumn("PA_K2_DokoTaten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPA_K2_DokoTaten)
            Me.columnPA_K2_Tako = New Global.System.Data.DataColumn("PA_K2_Tako", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPA_K2_Tako)
            Me.columnPA_K3_DokoDoten = New Global.System.Data.DataColumn("PA_K3_DokoDoten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPA_K3_DokoDoten)
            Me.columnPA_K3_DokoTaten = New Global.System.Data.DataColumn("PA_K3_DokoTaten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPA_K3_DokoTaten)
            Me.columnPA_K3_Tako = New Global.System.Data.DataColumn("PA_K3_Tako", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPA_K3_Tako)
            Me.columnDataLeng = New Global.System.Data.DataColumn("DataLeng", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataLeng)
            Me.columnCrLfUmu = New Global.System.Data.DataColumn("CrLfUmu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrLfUmu)
            Me.columnEofUmu = New Global.System.Data.DataColumn("EofUmu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEofUmu)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCode}, true))
            Me.columnCode.AllowDBNull = false
            Me.columnCode.Unique = true
            Me.columnKana.AllowDBNull = false
            Me.columnKana.MaxLength = 64
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 64
            Me.columnUbin.MaxLength = 10
            Me.columnJyusyo.MaxLength = 256
            Me.columnTel.MaxLength = 20
            Me.columnFax.MaxLength = 20
            Me.columnBK_Code.AllowDBNull = false
            Me.columnBL_Code.AllowDBNull = false
            Me.columnY_Code.AllowDBNull = false
            Me.columnKozaNo.AllowDBNull = false
            Me.columnKozaKana.AllowDBNull = false
            Me.columnKozaKana.MaxLength = 64
            Me.columnKozaName.AllowDBNull = false
            Me.columnKozaName.MaxLength = 64
            Me.columnFD_Umu.AllowDBNull = false
            Me.columnFD_CpCode.MaxLength = 10
            Me.columnFD_FileName.MaxLength = 32
            Me.columnFD_FolderName.MaxLength = 256
            Me.columnFX_Umu.AllowDBNull = false
            Me.columnFX_CpCode.MaxLength = 10
            Me.columnFX_TelNo.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPAIDTORIRow() As PAIDTORIRow
            Return CType(Me.NewRow,PAIDTORIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PAIDTORIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PAIDTORIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PAIDTORIRowChangedEvent) Is Nothing) Then
                RaiseEvent PAIDTORIRowChanged(Me, New PAIDTORIRowChangeEvent(CType(e.Row,PAIDTORIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PAIDTORIRowChangingEvent) Is Nothing) Then
                RaiseEvent PAIDTORIRowChanging(Me, New PAIDTORIRowChangeEvent(CType(e.Row,PAIDTORIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PAIDTORIRowDeletedEvent) Is Nothing) Then
                RaiseEvent PAIDTORIRowDeleted(Me, New PAIDTORIRowChangeEvent(CType(e.Row,PAIDTORIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PAIDTORIRowDeletingEvent) Is Nothing) Then
                RaiseEvent PAIDTORIRowDeleting(Me, New PAIDTORIRowChangeEvent(CType(e.Row,PAIDTORIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePAIDTORIRow(ByVal row As PAIDTORIRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PaiderNewDataSet = New PaiderNewDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PAIDTORIDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PAIDGINKORow
        Inherits Global.System.Data.DataRow
        
        Private tablePAIDGINKO As PAIDGINKODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAIDGINKO = CType(Me.Table,PAIDGINKODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As Decimal
            Get
                Return CType(Me(Me.tablePAIDGINKO.CodeColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDGINKO.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kana() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDGINKO.KanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDGINKO' にある列 'Kana' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDGINKO.KanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDGINKO.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDGINKO' にある列 'Name' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDGINKO.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ryaku() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDGINKO.RyakuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDGINKO' にある列 'Ryaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDGINKO.RyakuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKanaNull() As Boolean
            Return Me.IsNull(Me.tablePAIDGINKO.KanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKanaNull()
            Me(Me.tablePAIDGINKO.KanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tablePAIDGINKO.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tablePAIDGINKO.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRyakuNull() As Boolean
            Return Me.IsNull(Me.tablePAIDGINKO.RyakuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRyakuNull()
            Me(Me.tablePAIDGINKO.RyakuColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PAIDJISYARow
        Inherits Global.System.Data.DataRow
        
        Private tablePAIDJISYA As PAIDJISYADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAIDJISYA = CType(Me.Table,PAIDJISYADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RowNo() As Decimal
            Get
                Return CType(Me(Me.tablePAIDJISYA.RowNoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePAIDJISYA.RowNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JName() As String
            Get
                Return CType(Me(Me.tablePAIDJISYA.JNameColumn),String)
            End Get
            Set
                Me(Me.tablePAIDJISYA.JNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JKana() As String
            Get
                Return CType(Me(Me.tablePAIDJISYA.JKanaColumn),String)
            End Get
            Set
                Me(Me.tablePAIDJISYA.JKanaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ubin() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.UbinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'Ubin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.UbinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jyusyo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.JyusyoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'Jyusyo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.JyusyoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'Tel' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'Fax' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZHasu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.ZHasuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'ZHasu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.ZHasuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hik_Kin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAIDJISYA.Hik_KinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'PAIDJISYA' にある列 'Hik_Kin' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tablePAIDJISYA.Hik_KinColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
