Partial Public Class PaiderNewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PAIDSENDMEISAIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property SndBanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSndBan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SndKaisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSndKaisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TuBanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTuBan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TuGyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTuGyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BK_KanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBK_Kana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BK_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBK_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BL_KanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBL_Kana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BL_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBL_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYCode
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
        Public ReadOnly Property KCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fg_TourokColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFg_Tourok
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Trk_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrk_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FuriKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFuriKin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TkKubunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTkKubun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FhohoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhoho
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PAIDSENDMEISAIRow
            Get
                Return CType(Me.Rows(index),PAIDSENDMEISAIRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPAIDSENDMEISAIRow(ByVal row As PAIDSENDMEISAIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPAIDSENDMEISAIRow( _
                    ByVal SndBan As Decimal,  _
                    ByVal SndKaisu As Decimal,  _
                    ByVal TuBan As Decimal,  _
                    ByVal TuGyo As Decimal,  _
                    ByVal BK_Kana As String,  _
                    ByVal BK_Name As String,  _
                    ByVal BL_Kana As String,  _
                    ByVal BL_Name As String,  _
                    ByVal YCode As Decimal,  _
                    ByVal KozaNo As Decimal,  _
                    ByVal KozaKana As String,  _
                    ByVal KozaName As String,  _
                    ByVal KCode As Decimal,  _
                    ByVal Fg_Tourok As Decimal,  _
                    ByVal Trk_Code As Decimal,  _
                    ByVal FuriKin As Decimal,  _
                    ByVal TkKubun As Decimal,  _
                    ByVal Fhoho As Decimal) As PAIDSENDMEISAIRow
            Dim rowPAIDSENDMEISAIRow As PAIDSENDMEISAIRow = CType(Me.NewRow,PAIDSENDMEISAIRow)
            Dim columnValuesArray() As Object = New Object() {SndBan, SndKaisu, TuBan, TuGyo, BK_Kana, BK_Name, BL_Kana, BL_Name, YCode, KozaNo, KozaKana, KozaName, KCode, Fg_Tourok, Trk_Code, FuriKin, TkKubun, Fhoho}
            rowPAIDSENDMEISAIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPAIDSENDMEISAIRow)
            Return rowPAIDSENDMEISAIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySndBanSndKaisuTuBanTuGyo(ByVal SndBan As Decimal, ByVal SndKaisu As Decimal, ByVal TuBan As Decimal, ByVal TuGyo As Decimal) As PAIDSENDMEISAIRow
            Return CType(Me.Rows.Find(New Object() {SndBan, SndKaisu, TuBan, TuGyo}),PAIDSENDMEISAIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PAIDSENDMEISAIDataTable = CType(MyBase.Clone,PAIDSENDMEISAIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PAIDSENDMEISAIDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSndBan = MyBase.Columns("SndBan")
            Me.columnSndKaisu = MyBase.Columns("SndKaisu")
            Me.columnTuBan = MyBase.Columns("TuBan")
            Me.columnTuGyo = MyBase.Columns("TuGyo")
            Me.columnBK_Kana = MyBase.Columns("BK_Kana")
            Me.columnBK_Name = MyBase.Columns("BK_Name")
            Me.columnBL_Kana = MyBase.Columns("BL_Kana")
            Me.columnBL_Name = MyBase.Columns("BL_Name")
            Me.columnYCode = MyBase.Columns("YCode")
            Me.columnKozaNo = MyBase.Columns("KozaNo")
            Me.columnKozaKana = MyBase.Columns("KozaKana")
            Me.columnKozaName = MyBase.Columns("KozaName")
            Me.columnKCode = MyBase.Columns("KCode")
            Me.columnFg_Tourok = MyBase.Columns("Fg_Tourok")
            Me.columnTrk_Code = MyBase.Columns("Trk_Code")
            Me.columnFuriKin = MyBase.Columns("FuriKin")
            Me.columnTkKubun = MyBase.Columns("TkKubun")
            Me.columnFhoho = MyBase.Columns("Fhoho")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSndBan = New Global.System.Data.DataColumn("SndBan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSndBan)
            Me.columnSndKaisu = New Global.System.Data.DataColumn("SndKaisu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSndKaisu)
            Me.columnTuBan = New Global.System.Data.DataColumn("TuBan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTuBan)
            Me.columnTuGyo = New Global.System.Data.DataColumn("TuGyo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTuGyo)
            Me.columnBK_Kana = New Global.System.Data.DataColumn("BK_Kana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBK_Kana)
            Me.columnBK_Name = New Global.System.Data.DataColumn("BK_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBK_Name)
            Me.columnBL_Kana = New Global.System.Data.DataColumn("BL_Kana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBL_Kana)
            Me.columnBL_Name = New Global.System.Data.DataColumn("BL_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBL_Name)
            Me.columnYCode = New Global.System.Data.DataColumn("YCode", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYCode)
            Me.columnKozaNo = New Global.System.Data.DataColumn("KozaNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaNo)
            Me.columnKozaKana = New Global.System.Data.DataColumn("KozaKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaKana)
            Me.columnKozaName = New Global.System.Data.DataColumn("KozaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaName)
            Me.columnKCode = New Global.System.Data.DataColumn("KCode", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKCode)
            Me.columnFg_Tourok = New Global.System.Data.DataColumn("Fg_Tourok", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFg_Tourok)
            Me.columnTrk_Code = New Global.System.Data.DataColumn("Trk_Code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrk_Code)
            Me.columnFuriKin = New Global.System.Data.DataColumn("FuriKin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuriKin)
            Me.columnTkKubun = New Global.System.Data.DataColumn("TkKubun", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTkKubun)
            Me.columnFhoho = New Global.System.Data.DataColumn("Fhoho", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhoho)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSndBan, Me.columnSndKaisu, Me.columnTuBan, Me.columnTuGyo}, true))
            Me.columnSndBan.AllowDBNull = false
            Me.columnSndKaisu.AllowDBNull = false
            Me.columnTuBan.AllowDBNull = false
            Me.columnTuGyo.AllowDBNull = false
            Me.columnBK_Kana.MaxLength = 20
            Me.columnBK_Name.MaxLength = 20
            Me.columnBL_Kana.MaxLength = 20
            Me.columnBL_Name.MaxLength = 20
            Me.columnKozaKana.MaxLength = 64
            Me.columnKozaName.MaxLength = 64
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPAIDSENDMEISAIRow() As PAIDSENDMEISAIRow
            Return CType(Me.NewRow,PAIDSENDMEISAIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PAIDSENDMEISAIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PAIDSENDMEISAIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PAIDSENDMEISAIRowChanged(Me, New PAIDSENDMEISAIRowChangeEvent(CType(e.Row,PAIDSENDMEISAIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PAIDSENDMEISAIRowChanging(Me, New PAIDSENDMEISAIRowChangeEvent(CType(e.Row,PAIDSENDMEISAIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PAIDSENDMEISAIRowDeleted(Me, New PAIDSENDMEISAIRowChangeEvent(CType(e.Row,PAIDSENDMEISAIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PAIDSENDMEISAIRowDeleting(Me, New PAIDSENDMEISAIRowChangeEvent(CType(e.Row,PAIDSENDMEISAIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePAIDSENDMEISAIRow(ByVal row As PAIDSENDMEISAIRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PaiderNewDataSet = New PaiderNewDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PAIDSENDMEISAIDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PAIDMEISAIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnKubn As Global.System.Data.DataColumn
        
        Private columnBan As Global.System.Data.DataColumn
        
        Private columnGyo As Global.System.Data.DataColumn
        
        Private columnBK_Code As Global.System.Data.DataColumn
        
        Private columnBK_Kana As Global.System.Data.DataColumn
        
        Private columnBK_Name As Global.System.Data.DataColumn
        
        Private columnK_Code As Global.System.Data.DataColumn
        
        Private columnK_Name As Global.System.Data.DataColumn
        
        Private columnBL_Code As Global.System.Data.DataColumn
        
        Private columnBL_Kana As Global.System.Data.DataColumn
        
        Private columnBL_Name As Global.System.Data.DataColumn
        
        Private columnY_Code As Global.System.Data.DataColumn
        
        Private columnY_Name As Global.System.Data.DataColumn
        
        Private columnKozaNo As Global.System.Data.DataColumn
        
        Private columnS_Kubun As Global.System.Data.DataColumn
        
        Private columnS_Code As Global.System.Data.DataColumn
        
        Private columnG_Code As Global.System.Data.DataColumn
        
        Private columnKozaKana As Global.System.Data.DataColumn
        
        Private columnKozaName As Global.System.Data.DataColumn
        
        Private columnSihaKin As Global.System.Data.DataColumn
        
        Private columnKjFurKin As Global.System.Data.DataColumn
        
        Private columnFuriKin As Global.System.Data.DataColumn
        
        Private columnSihFurKin As Global.System.Data.DataColumn
        
        Private columnS_State As Global.System.Data.DataColumn
        
        Private columnFg_Tourok As Global.System.Data.DataColumn
        
        Private columnFg_Saiso As Global.System.Data.DataColumn
        
        Private columnFg_Torikesi As Global.System.Data.DataColumn
        
        Private columnSndBan As Global.System.Data.DataColumn
        
        Private columnSndKaisu As Global.System.Data.DataColumn
        
        Private columnSndDay As Global.System.Data.DataColumn
        
        Private columnTuBan As Global.System.Data.DataColumn
        
        Private columnTuGyo As Global.System.Data.DataColumn
        
        Private columnCT_UkDay As Global.System.Data.DataColumn
        
        Private columnCT_HnKaisu As Global.System.Data.DataColumn
        
        Private columnCT_UkTime As Global.System.Data.DataColumn
        
        Private columnCT_UkBango As Global.System.Data.DataColumn
        
        Private columnCT_Evidence As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PAIDMEISAI"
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
        Public ReadOnly Property KubnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKubn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BK_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBK_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BK_KanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBK_Kana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BK_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBK_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property K_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnK_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BL_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBL_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BL_KanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBL_Kana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BL_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBL_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Y_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnY_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Y_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnY_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KozaNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKozaNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S_KubunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_Kubun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property G_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnG_Code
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
        Public ReadOnly Property SihaKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSihaKin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KjFurKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKjFurKin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FuriKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFuriKin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SihFurKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSihFurKin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S_StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnS_State
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fg_TourokColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFg_Tourok
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fg_SaisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFg_Saiso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fg_TorikesiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFg_Torikesi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SndBanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSndBan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SndKaisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSndKaisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SndDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSndDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TuBanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTuBan
            End Get
        End Property
        
    End Class
    
End Class
