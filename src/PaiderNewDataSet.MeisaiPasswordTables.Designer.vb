Partial Public Class PaiderNewDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class PAIDMEISAIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TuGyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTuGyo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CT_UkDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCT_UkDay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CT_HnKaisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCT_HnKaisu
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CT_UkTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCT_UkTime
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CT_UkBangoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCT_UkBango
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CT_EvidenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCT_Evidence
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PAIDMEISAIRow
            Get
                Return CType(Me.Rows(index), PAIDMEISAIRow)
            End Get
        End Property

        Public Event PAIDMEISAIRowChanging As PAIDMEISAIRowChangeEventHandler

        Public Event PAIDMEISAIRowChanged As PAIDMEISAIRowChangeEventHandler

        Public Event PAIDMEISAIRowDeleting As PAIDMEISAIRowChangeEventHandler

        Public Event PAIDMEISAIRowDeleted As PAIDMEISAIRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddPAIDMEISAIRow(ByVal row As PAIDMEISAIRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddPAIDMEISAIRow(ByVal Kubn As Decimal, ByVal Ban As Decimal, ByVal Gyo As Decimal, ByVal BK_Code As Decimal, ByVal BK_Kana As String, ByVal BK_Name As String, ByVal K_Code As Decimal, ByVal K_Name As String, ByVal BL_Code As Decimal, ByVal BL_Kana As String, ByVal BL_Name As String, ByVal Y_Code As Decimal, ByVal Y_Name As String, ByVal KozaNo As Decimal, ByVal S_Kubun As Decimal, ByVal S_Code As Decimal, ByVal G_Code As Decimal, ByVal KozaKana As String, ByVal KozaName As String, ByVal SihaKin As Decimal, ByVal KjFurKin As Decimal, ByVal FuriKin As Decimal, ByVal SihFurKin As Decimal, ByVal S_State As Decimal, ByVal Fg_Tourok As Decimal, ByVal Fg_Saiso As Decimal, ByVal Fg_Torikesi As Decimal, ByVal SndBan As Decimal, ByVal SndKaisu As Decimal, ByVal SndDay As Date, ByVal TuBan As Decimal, ByVal TuGyo As Decimal, ByVal CT_UkDay As Date, ByVal CT_HnKaisu As Decimal, ByVal CT_UkTime As Decimal, ByVal CT_UkBango As String, ByVal CT_Evidence As String) As PAIDMEISAIRow
            Dim rowPAIDMEISAIRow As PAIDMEISAIRow = CType(Me.NewRow, PAIDMEISAIRow)
            Dim columnValuesArray() As Object = New Object() {Kubn, Ban, Gyo, BK_Code, BK_Kana, BK_Name, K_Code, K_Name, BL_Code, BL_Kana, BL_Name, Y_Code, Y_Name, KozaNo, S_Kubun, S_Code, G_Code, KozaKana, KozaName, SihaKin, KjFurKin, FuriKin, SihFurKin, S_State, Fg_Tourok, Fg_Saiso, Fg_Torikesi, SndBan, SndKaisu, SndDay, TuBan, TuGyo, CT_UkDay, CT_HnKaisu, CT_UkTime, CT_UkBango, CT_Evidence}
            rowPAIDMEISAIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPAIDMEISAIRow)
            Return rowPAIDMEISAIRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByKubnBanGyo(ByVal Kubn As Decimal, ByVal Ban As Decimal, ByVal Gyo As Decimal) As PAIDMEISAIRow
            Return CType(Me.Rows.Find(New Object() {Kubn, Ban, Gyo}), PAIDMEISAIRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PAIDMEISAIDataTable = CType(MyBase.Clone, PAIDMEISAIDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PAIDMEISAIDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnKubn = MyBase.Columns("Kubn")
            Me.columnBan = MyBase.Columns("Ban")
            Me.columnGyo = MyBase.Columns("Gyo")
            Me.columnBK_Code = MyBase.Columns("BK_Code")
            Me.columnBK_Kana = MyBase.Columns("BK_Kana")
            Me.columnBK_Name = MyBase.Columns("BK_Name")
            Me.columnK_Code = MyBase.Columns("K_Code")
            Me.columnK_Name = MyBase.Columns("K_Name")
            Me.columnBL_Code = MyBase.Columns("BL_Code")
            Me.columnBL_Kana = MyBase.Columns("BL_Kana")
            Me.columnBL_Name = MyBase.Columns("BL_Name")
            Me.columnY_Code = MyBase.Columns("Y_Code")
            Me.columnY_Name = MyBase.Columns("Y_Name")
            Me.columnKozaNo = MyBase.Columns("KozaNo")
            Me.columnS_Kubun = MyBase.Columns("S_Kubun")
            Me.columnS_Code = MyBase.Columns("S_Code")
            Me.columnG_Code = MyBase.Columns("G_Code")
            Me.columnKozaKana = MyBase.Columns("KozaKana")
            Me.columnKozaName = MyBase.Columns("KozaName")
            Me.columnSihaKin = MyBase.Columns("SihaKin")
            Me.columnKjFurKin = MyBase.Columns("KjFurKin")
            Me.columnFuriKin = MyBase.Columns("FuriKin")
            Me.columnSihFurKin = MyBase.Columns("SihFurKin")
            Me.columnS_State = MyBase.Columns("S_State")
            Me.columnFg_Tourok = MyBase.Columns("Fg_Tourok")
            Me.columnFg_Saiso = MyBase.Columns("Fg_Saiso")
            Me.columnFg_Torikesi = MyBase.Columns("Fg_Torikesi")
            Me.columnSndBan = MyBase.Columns("SndBan")
            Me.columnSndKaisu = MyBase.Columns("SndKaisu")
            Me.columnSndDay = MyBase.Columns("SndDay")
            Me.columnTuBan = MyBase.Columns("TuBan")
            Me.columnTuGyo = MyBase.Columns("TuGyo")
            Me.columnCT_UkDay = MyBase.Columns("CT_UkDay")
            Me.columnCT_HnKaisu = MyBase.Columns("CT_HnKaisu")
            Me.columnCT_UkTime = MyBase.Columns("CT_UkTime")
            Me.columnCT_UkBango = MyBase.Columns("CT_UkBango")
            Me.columnCT_Evidence = MyBase.Columns("CT_Evidence")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnKubn = New Global.System.Data.DataColumn("Kubn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKubn)
            Me.columnBan = New Global.System.Data.DataColumn("Ban", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBan)
            Me.columnGyo = New Global.System.Data.DataColumn("Gyo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyo)
            Me.columnBK_Code = New Global.System.Data.DataColumn("BK_Code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBK_Code)
            Me.columnBK_Kana = New Global.System.Data.DataColumn("BK_Kana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBK_Kana)
            Me.columnBK_Name = New Global.System.Data.DataColumn("BK_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBK_Name)
            Me.columnK_Code = New Global.System.Data.DataColumn("K_Code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Code)
            Me.columnK_Name = New Global.System.Data.DataColumn("K_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK_Name)
            Me.columnBL_Code = New Global.System.Data.DataColumn("BL_Code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBL_Code)
            Me.columnBL_Kana = New Global.System.Data.DataColumn("BL_Kana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBL_Kana)
            Me.columnBL_Name = New Global.System.Data.DataColumn("BL_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBL_Name)
            Me.columnY_Code = New Global.System.Data.DataColumn("Y_Code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnY_Code)
            Me.columnY_Name = New Global.System.Data.DataColumn("Y_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnY_Name)
            Me.columnKozaNo = New Global.System.Data.DataColumn("KozaNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaNo)
            Me.columnS_Kubun = New Global.System.Data.DataColumn("S_Kubun", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_Kubun)
            Me.columnS_Code = New Global.System.Data.DataColumn("S_Code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_Code)
            Me.columnG_Code = New Global.System.Data.DataColumn("G_Code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnG_Code)
            Me.columnKozaKana = New Global.System.Data.DataColumn("KozaKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaKana)
            Me.columnKozaName = New Global.System.Data.DataColumn("KozaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaName)
            Me.columnSihaKin = New Global.System.Data.DataColumn("SihaKin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSihaKin)
            Me.columnKjFurKin = New Global.System.Data.DataColumn("KjFurKin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKjFurKin)
            Me.columnFuriKin = New Global.System.Data.DataColumn("FuriKin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuriKin)
            Me.columnSihFurKin = New Global.System.Data.DataColumn("SihFurKin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSihFurKin)
            Me.columnS_State = New Global.System.Data.DataColumn("S_State", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS_State)
            Me.columnFg_Tourok = New Global.System.Data.DataColumn("Fg_Tourok", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFg_Tourok)
            Me.columnFg_Saiso = New Global.System.Data.DataColumn("Fg_Saiso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFg_Saiso)
            Me.columnFg_Torikesi = New Global.System.Data.DataColumn("Fg_Torikesi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFg_Torikesi)
            Me.columnSndBan = New Global.System.Data.DataColumn("SndBan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSndBan)
            Me.columnSndKaisu = New Global.System.Data.DataColumn("SndKaisu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSndKaisu)
            Me.columnSndDay = New Global.System.Data.DataColumn("SndDay", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSndDay)
            Me.columnTuBan = New Global.System.Data.DataColumn("TuBan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTuBan)
            Me.columnTuGyo = New Global.System.Data.DataColumn("TuGyo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTuGyo)
            Me.columnCT_UkDay = New Global.System.Data.DataColumn("CT_UkDay", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCT_UkDay)
            Me.columnCT_HnKaisu = New Global.System.Data.DataColumn("CT_HnKaisu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCT_HnKaisu)
            Me.columnCT_UkTime = New Global.System.Data.DataColumn("CT_UkTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCT_UkTime)
            Me.columnCT_UkBango = New Global.System.Data.DataColumn("CT_UkBango", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCT_UkBango)
            Me.columnCT_Evidence = New Global.System.Data.DataColumn("CT_Evidence", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCT_Evidence)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKubn, Me.columnBan, Me.columnGyo}, True))
            Me.columnKubn.AllowDBNull = False
            Me.columnBan.AllowDBNull = False
            Me.columnGyo.AllowDBNull = False
            Me.columnBK_Kana.MaxLength = 20
            Me.columnBK_Name.MaxLength = 20
            Me.columnK_Name.MaxLength = 8
            Me.columnBL_Kana.MaxLength = 20
            Me.columnBL_Name.MaxLength = 20
            Me.columnY_Name.MaxLength = 8
            Me.columnKozaKana.MaxLength = 64
            Me.columnKozaName.MaxLength = 64
            Me.columnCT_UkBango.MaxLength = 10
            Me.columnCT_Evidence.MaxLength = 32
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewPAIDMEISAIRow() As PAIDMEISAIRow
            Return CType(Me.NewRow, PAIDMEISAIRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PAIDMEISAIRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PAIDMEISAIRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PAIDMEISAIRowChanged(Me, New PAIDMEISAIRowChangeEvent(CType(e.Row, PAIDMEISAIRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PAIDMEISAIRowChanging(Me, New PAIDMEISAIRowChangeEvent(CType(e.Row, PAIDMEISAIRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PAIDMEISAIRowDeleted(Me, New PAIDMEISAIRowChangeEvent(CType(e.Row, PAIDMEISAIRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PAIDMEISAIRowDeleting(Me, New PAIDMEISAIRowChangeEvent(CType(e.Row, PAIDMEISAIRow), e.Action))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovePAIDMEISAIRow(ByVal row As PAIDMEISAIRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "PAIDMEISAIDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class PAIDPASSWORDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnUserID As Global.System.Data.DataColumn

        Private columnPassword As Global.System.Data.DataColumn

        Private columnUserName As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "PAIDPASSWORD"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False)> _
         Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PAIDPASSWORDRow
            Get
                Return CType(Me.Rows(index), PAIDPASSWORDRow)
            End Get
        End Property

        Public Event PAIDPASSWORDRowChanging As PAIDPASSWORDRowChangeEventHandler

        Public Event PAIDPASSWORDRowChanged As PAIDPASSWORDRowChangeEventHandler

        Public Event PAIDPASSWORDRowDeleting As PAIDPASSWORDRowChangeEventHandler

        Public Event PAIDPASSWORDRowDeleted As PAIDPASSWORDRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddPAIDPASSWORDRow(ByVal row As PAIDPASSWORDRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddPAIDPASSWORDRow(ByVal UserID As Decimal, ByVal Password As String, ByVal UserName As String) As PAIDPASSWORDRow
            Dim rowPAIDPASSWORDRow As PAIDPASSWORDRow = CType(Me.NewRow, PAIDPASSWORDRow)
            Dim columnValuesArray() As Object = New Object() {UserID, Password, UserName}
            rowPAIDPASSWORDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPAIDPASSWORDRow)
            Return rowPAIDPASSWORDRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByUserID(ByVal UserID As Decimal) As PAIDPASSWORDRow
            Return CType(Me.Rows.Find(New Object() {UserID}), PAIDPASSWORDRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

    End Class

End Class
