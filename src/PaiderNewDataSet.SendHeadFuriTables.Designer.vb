Option Strict Off
Option Explicit On

Partial Public Class PaiderNewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PAIDSENDHEADDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSndBan As Global.System.Data.DataColumn
        
        Private columnSndKaisu As Global.System.Data.DataColumn
        
        Private columnSndDay As Global.System.Data.DataColumn
        
        Private columnTuBan As Global.System.Data.DataColumn
        
        Private columnBan As Global.System.Data.DataColumn
        
        Private columnBtCode As Global.System.Data.DataColumn
        
        Private columnYosiCode As Global.System.Data.DataColumn
        
        Private columnFuriKin As Global.System.Data.DataColumn
        
        Private columnFuriKen As Global.System.Data.DataColumn
        
        Private columnTorikumiDay As Global.System.Data.DataColumn
        
        Private columnGengo As Global.System.Data.DataColumn
        
        Private columnGenYear As Global.System.Data.DataColumn
        
        Private columnGenMonth As Global.System.Data.DataColumn
        
        Private columnGenDay As Global.System.Data.DataColumn
        
        Private columnGenYobi As Global.System.Data.DataColumn
        
        Private columnIraiDay As Global.System.Data.DataColumn
        
        Private columnIGengo As Global.System.Data.DataColumn
        
        Private columnIGenYear As Global.System.Data.DataColumn
        
        Private columnIGenMonth As Global.System.Data.DataColumn
        
        Private columnIGenDay As Global.System.Data.DataColumn
        
        Private columnIGenYobi As Global.System.Data.DataColumn
        
        Private columnFX_CpCode As Global.System.Data.DataColumn
        
        Private columnTbCode As Global.System.Data.DataColumn
        
        Private columnBK_Name As Global.System.Data.DataColumn
        
        Private columnBL_Name As Global.System.Data.DataColumn
        
        Private columnY_Code As Global.System.Data.DataColumn
        
        Private columnKozaNo As Global.System.Data.DataColumn
        
        Private columnKozaKana As Global.System.Data.DataColumn
        
        Private columnKozaName As Global.System.Data.DataColumn
        
        Private columnFg_Saiso As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSndBan = New Global.System.Data.DataColumn("SndBan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSndBan)
            Me.columnSndKaisu = New Global.System.Data.DataColumn("SndKaisu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSndKaisu)
            Me.columnSndDay = New Global.System.Data.DataColumn("SndDay", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSndDay)
            Me.columnTuBan = New Global.System.Data.DataColumn("TuBan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTuBan)
            Me.columnBan = New Global.System.Data.DataColumn("Ban", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBan)
            Me.columnBtCode = New Global.System.Data.DataColumn("BtCode", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBtCode)
            Me.columnYosiCode = New Global.System.Data.DataColumn("YosiCode", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosiCode)
            Me.columnFuriKin = New Global.System.Data.DataColumn("FuriKin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuriKin)
            Me.columnFuriKen = New Global.System.Data.DataColumn("FuriKen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuriKen)
            Me.columnTorikumiDay = New Global.System.Data.DataColumn("TorikumiDay", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTorikumiDay)
            Me.columnGengo = New Global.System.Data.DataColumn("Gengo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGengo)
            Me.columnGenYear = New Global.System.Data.DataColumn("GenYear", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenYear)
            Me.columnGenMonth = New Global.System.Data.DataColumn("GenMonth", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenMonth)
            Me.columnGenDay = New Global.System.Data.DataColumn("GenDay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenDay)
            Me.columnGenYobi = New Global.System.Data.DataColumn("GenYobi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenYobi)
            Me.columnIraiDay = New Global.System.Data.DataColumn("IraiDay", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIraiDay)
            Me.columnIGengo = New Global.System.Data.DataColumn("IGengo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIGengo)
            Me.columnIGenYear = New Global.System.Data.DataColumn("IGenYear", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIGenYear)
            Me.columnIGenMonth = New Global.System.Data.DataColumn("IGenMonth", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIGenMonth)
            Me.columnIGenDay = New Global.System.Data.DataColumn("IGenDay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIGenDay)
            Me.columnIGenYobi = New Global.System.Data.DataColumn("IGenYobi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIGenYobi)
            Me.columnFX_CpCode = New Global.System.Data.DataColumn("FX_CpCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFX_CpCode)
            Me.columnTbCode = New Global.System.Data.DataColumn("TbCode", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTbCode)
            Me.columnBK_Name = New Global.System.Data.DataColumn("BK_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBK_Name)
            Me.columnBL_Name = New Global.System.Data.DataColumn("BL_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBL_Name)
            Me.columnY_Code = New Global.System.Data.DataColumn("Y_Code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnY_Code)
            Me.columnKozaNo = New Global.System.Data.DataColumn("KozaNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaNo)
            Me.columnKozaKana = New Global.System.Data.DataColumn("KozaKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaKana)
            Me.columnKozaName = New Global.System.Data.DataColumn("KozaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaName)
            Me.columnFg_Saiso = New Global.System.Data.DataColumn("Fg_Saiso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFg_Saiso)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSndBan, Me.columnSndKaisu, Me.columnTuBan}, true))
            Me.columnSndBan.AllowDBNull = false
            Me.columnSndKaisu.AllowDBNull = false
            Me.columnSndDay.AllowDBNull = false
            Me.columnTuBan.AllowDBNull = false
            Me.columnBan.AllowDBNull = false
            Me.columnBtCode.AllowDBNull = false
            Me.columnGengo.MaxLength = 4
            Me.columnGenYobi.MaxLength = 4
            Me.columnIGengo.MaxLength = 4
            Me.columnIGenYobi.MaxLength = 4
            Me.columnFX_CpCode.MaxLength = 10
            Me.columnBK_Name.MaxLength = 20
            Me.columnBL_Name.MaxLength = 20
            Me.columnKozaKana.MaxLength = 64
            Me.columnKozaName.MaxLength = 64
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPAIDSENDHEADRow() As PAIDSENDHEADRow
            Return CType(Me.NewRow,PAIDSENDHEADRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PAIDSENDHEADRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PAIDSENDHEADRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PAIDSENDHEADRowChangedEvent) Is Nothing) Then
                RaiseEvent PAIDSENDHEADRowChanged(Me, New PAIDSENDHEADRowChangeEvent(CType(e.Row,PAIDSENDHEADRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PAIDSENDHEADRowChangingEvent) Is Nothing) Then
                RaiseEvent PAIDSENDHEADRowChanging(Me, New PAIDSENDHEADRowChangeEvent(CType(e.Row,PAIDSENDHEADRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PAIDSENDHEADRowDeletedEvent) Is Nothing) Then
                RaiseEvent PAIDSENDHEADRowDeleted(Me, New PAIDSENDHEADRowChangeEvent(CType(e.Row,PAIDSENDHEADRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PAIDSENDHEADRowDeletingEvent) Is Nothing) Then
                RaiseEvent PAIDSENDHEADRowDeleting(Me, New PAIDSENDHEADRowChangeEvent(CType(e.Row,PAIDSENDHEADRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePAIDSENDHEADRow(ByVal row As PAIDSENDHEADRow)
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
            attribute2.FixedValue = "PAIDSENDHEADDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PAIDFURIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnKubun As Global.System.Data.DataColumn
        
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
        
        Private columnKojyoKbn As Global.System.Data.DataColumn
        
        Private columnKojyoKin As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PAIDFURI"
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
        Public ReadOnly Property KubunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKubun
            End Get
        End Property
        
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
        Public ReadOnly Property KojyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojyoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KojyoKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojyoKin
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PAIDFURIRow
            Get
                Return CType(Me.Rows(index),PAIDFURIRow)
            End Get
        End Property
        
        Public Event PAIDFURIRowChanging As PAIDFURIRowChangeEventHandler
        
        Public Event PAIDFURIRowChanged As PAIDFURIRowChangeEventHandler
        
        Public Event PAIDFURIRowDeleting As PAIDFURIRowChangeEventHandler
        
        Public Event PAIDFURIRowDeleted As PAIDFURIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPAIDFURIRow(ByVal row As PAIDFURIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPAIDFURIRow(ByVal Kubun As Decimal, ByVal Code As Decimal, ByVal Kana As String, ByVal Name As String, ByVal Ubin As String, ByVal Jyusyo As String, ByVal Tel As String, ByVal Fax As String, ByVal BK_Code As Decimal, ByVal BL_Code As Decimal, ByVal Y_Code As Decimal, ByVal KozaNo As Decimal, ByVal KozaKana As String, ByVal KozaName As String, ByVal KojyoKbn As Decimal, ByVal KojyoKin As Decimal) As PAIDFURIRow
            Dim rowPAIDFURIRow As PAIDFURIRow = CType(Me.NewRow,PAIDFURIRow)
            Dim columnValuesArray() As Object = New Object() {Kubun, Code, Kana, Name, Ubin, Jyusyo, Tel, Fax, BK_Code, BL_Code, Y_Code, KozaNo, KozaKana, KozaName, KojyoKbn, KojyoKin}
            rowPAIDFURIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPAIDFURIRow)
            Return rowPAIDFURIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByKubunCode(ByVal Kubun As Decimal, ByVal Code As Decimal) As PAIDFURIRow
            Return CType(Me.Rows.Find(New Object() {Kubun, Code}),PAIDFURIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PAIDFURIDataTable = CType(MyBase.Clone,PAIDFURIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PAIDFURIDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnKubun = MyBase.Columns("Kubun")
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
            Me.columnKojyoKbn = MyBase.Columns("KojyoKbn")
            Me.columnKojyoKin = MyBase.Columns("KojyoKin")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnKubun = New Global.System.Data.DataColumn("Kubun", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKubun)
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
            Me.columnKojyoKbn = New Global.System.Data.DataColumn("KojyoKbn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojyoKbn)
            Me.columnKojyoKin = New Global.System.Data.DataColumn("KojyoKin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojyoKin)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKubun, Me.columnCode}, true))
            Me.columnKubun.AllowDBNull = false
            Me.columnCode.AllowDBNull = false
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
            Me.columnKojyoKbn.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPAIDFURIRow() As PAIDFURIRow
            Return CType(Me.NewRow,PAIDFURIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PAIDFURIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PAIDFURIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PAIDFURIRowChangedEvent) Is Nothing) Then
                RaiseEvent PAIDFURIRowChanged(Me, New PAIDFURIRowChangeEvent(CType(e.Row,PAIDFURIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PAIDFURIRowChangingEvent) Is Nothing) Then
                RaiseEvent PAIDFURIRowChanging(Me, New PAIDFURIRowChangeEvent(CType(e.Row,PAIDFURIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PAIDFURIRowDeletedEvent) Is Nothing) Then
                RaiseEvent PAIDFURIRowDeleted(Me, New PAIDFURIRowChangeEvent(CType(e.Row,PAIDFURIRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
