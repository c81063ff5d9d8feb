Partial Public Class PaiderNewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PAIDFURIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PAIDFURIRowDeleting(Me, New PAIDFURIRowChangeEvent(CType(e.Row,PAIDFURIRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePAIDFURIRow(ByVal row As PAIDFURIRow)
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
            attribute2.FixedValue = "PAIDFURIDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PAIDHEADDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnKubn As Global.System.Data.DataColumn
        
        Private columnBan As Global.System.Data.DataColumn
        
        Private columnIraiDay As Global.System.Data.DataColumn
        
        Private columnPayDay As Global.System.Data.DataColumn
        
        Private columnSbCode As Global.System.Data.DataColumn
        
        Private columnSbName As Global.System.Data.DataColumn
        
        Private columnBtCode As Global.System.Data.DataColumn
        
        Private columnBtName As Global.System.Data.DataColumn
        
        Private columnToCode As Global.System.Data.DataColumn
        
        Private columnToName As Global.System.Data.DataColumn
        
        Private columnTbCode As Global.System.Data.DataColumn
        
        Private columnTbkCode As Global.System.Data.DataColumn
        
        Private columnTbkKana As Global.System.Data.DataColumn
        
        Private columnTbkName As Global.System.Data.DataColumn
        
        Private columnTbsCode As Global.System.Data.DataColumn
        
        Private columnTbsKana As Global.System.Data.DataColumn
        
        Private columnTbsName As Global.System.Data.DataColumn
        
        Private columnTbyCode As Global.System.Data.DataColumn
        
        Private columnTbyName As Global.System.Data.DataColumn
        
        Private columnTbKozaNo As Global.System.Data.DataColumn
        
        Private columnTbKozaKana As Global.System.Data.DataColumn
        
        Private columnTbKozaName As Global.System.Data.DataColumn
        
        Private columnTekiyo As Global.System.Data.DataColumn
        
        Private columnFuriKin As Global.System.Data.DataColumn
        
        Private columnFuriSu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PAIDHEAD"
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
        Public ReadOnly Property IraiDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIraiDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SbCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSbCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SbNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSbName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BtCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BtNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ToCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ToNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TbCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTbCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TbkCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTbkCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TbkKanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTbkKana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TbkNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTbkName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TbsCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTbsCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TbsKanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTbsKana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TbsNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTbsName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TbyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTbyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TbyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTbyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TbKozaNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTbKozaNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TbKozaKanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTbKozaKana
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TbKozaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTbKozaName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TekiyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FuriKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFuriKin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FuriSuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFuriSu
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PAIDHEADRow
            Get
                Return CType(Me.Rows(index),PAIDHEADRow)
            End Get
        End Property
        
        Public Event PAIDHEADRowChanging As PAIDHEADRowChangeEventHandler
        
        Public Event PAIDHEADRowChanged As PAIDHEADRowChangeEventHandler
        
        Public Event PAIDHEADRowDeleting As PAIDHEADRowChangeEventHandler
        
        Public Event PAIDHEADRowDeleted As PAIDHEADRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPAIDHEADRow(ByVal row As PAIDHEADRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPAIDHEADRow( _
                    ByVal Kubn As Decimal,  _
                    ByVal Ban As Decimal,  _
                    ByVal IraiDay As Date,  _
                    ByVal PayDay As Date,  _
                    ByVal SbCode As Decimal,  _
                    ByVal SbName As String,  _
                    ByVal BtCode As Decimal,  _
                    ByVal BtName As String,  _
                    ByVal ToCode As Decimal,  _
                    ByVal ToName As String,  _
                    ByVal TbCode As Decimal,  _
                    ByVal TbkCode As Decimal,  _
                    ByVal TbkKana As String,  _
                    ByVal TbkName As String,  _
                    ByVal TbsCode As Decimal,  _
                    ByVal TbsKana As String,  _
                    ByVal TbsName As String,  _
                    ByVal TbyCode As Decimal,  _
                    ByVal TbyName As String,  _
                    ByVal TbKozaNo As Decimal,  _
                    ByVal TbKozaKana As String,  _
                    ByVal TbKozaName As String,  _
                    ByVal Tekiyo As String,  _
                    ByVal FuriKin As Decimal,  _
                    ByVal FuriSu As Decimal) As PAIDHEADRow
            Dim rowPAIDHEADRow As PAIDHEADRow = CType(Me.NewRow,PAIDHEADRow)
            Dim columnValuesArray() As Object = New Object() {Kubn, Ban, IraiDay, PayDay, SbCode, SbName, BtCode, BtName, ToCode, ToName, TbCode, TbkCode, TbkKana, TbkName, TbsCode, TbsKana, TbsName, TbyCode, TbyName, TbKozaNo, TbKozaKana, TbKozaName, Tekiyo, FuriKin, FuriSu}
            rowPAIDHEADRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPAIDHEADRow)
            Return rowPAIDHEADRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByKubnBan(ByVal Kubn As Decimal, ByVal Ban As Decimal) As PAIDHEADRow
            Return CType(Me.Rows.Find(New Object() {Kubn, Ban}),PAIDHEADRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PAIDHEADDataTable = CType(MyBase.Clone,PAIDHEADDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PAIDHEADDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnKubn = MyBase.Columns("Kubn")
            Me.columnBan = MyBase.Columns("Ban")
            Me.columnIraiDay = MyBase.Columns("IraiDay")
            Me.columnPayDay = MyBase.Columns("PayDay")
            Me.columnSbCode = MyBase.Columns("SbCode")
            Me.columnSbName = MyBase.Columns("SbName")
            Me.columnBtCode = MyBase.Columns("BtCode")
            Me.columnBtName = MyBase.Columns("BtName")
            Me.columnToCode = MyBase.Columns("ToCode")
            Me.columnToName = MyBase.Columns("ToName")
            Me.columnTbCode = MyBase.Columns("TbCode")
            Me.columnTbkCode = MyBase.Columns("TbkCode")
            Me.columnTbkKana = MyBase.Columns("TbkKana")
            Me.columnTbkName = MyBase.Columns("TbkName")
            Me.columnTbsCode = MyBase.Columns("TbsCode")
            Me.columnTbsKana = MyBase.Columns("TbsKana")
            Me.columnTbsName = MyBase.Columns("TbsName")
            Me.columnTbyCode = MyBase.Columns("TbyCode")
            Me.columnTbyName = MyBase.Columns("TbyName")
            Me.columnTbKozaNo = MyBase.Columns("TbKozaNo")
            Me.columnTbKozaKana = MyBase.Columns("TbKozaKana")
            Me.columnTbKozaName = MyBase.Columns("TbKozaName")
            Me.columnTekiyo = MyBase.Columns("Tekiyo")
            Me.columnFuriKin = MyBase.Columns("FuriKin")
            Me.columnFuriSu = MyBase.Columns("FuriSu")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnKubn = New Global.System.Data.DataColumn("Kubn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKubn)
            Me.columnBan = New Global.System.Data.DataColumn("Ban", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBan)
            Me.columnIraiDay = New Global.System.Data.DataColumn("IraiDay", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIraiDay)
            Me.columnPayDay = New Global.System.Data.DataColumn("PayDay", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDay)
            Me.columnSbCode = New Global.System.Data.DataColumn("SbCode", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSbCode)
            Me.columnSbName = New Global.System.Data.DataColumn("SbName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSbName)
            Me.columnBtCode = New Global.System.Data.DataColumn("BtCode", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBtCode)
            Me.columnBtName = New Global.System.Data.DataColumn("BtName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBtName)
            Me.columnToCode = New Global.System.Data.DataColumn("ToCode", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToCode)
            Me.columnToName = New Global.System.Data.DataColumn("ToName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToName)
            Me.columnTbCode = New Global.System.Data.DataColumn("TbCode", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTbCode)
            Me.columnTbkCode = New Global.System.Data.DataColumn("TbkCode", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTbkCode)
            Me.columnTbkKana = New Global.System.Data.DataColumn("TbkKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTbkKana)
            Me.columnTbkName = New Global.System.Data.DataColumn("TbkName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTbkName)
            Me.columnTbsCode = New Global.System.Data.DataColumn("TbsCode", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTbsCode)
            Me.columnTbsKana = New Global.System.Data.DataColumn("TbsKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTbsKana)
            Me.columnTbsName = New Global.System.Data.DataColumn("TbsName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTbsName)
            Me.columnTbyCode = New Global.System.Data.DataColumn("TbyCode", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTbyCode)
            Me.columnTbyName = New Global.System.Data.DataColumn("TbyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTbyName)
            Me.columnTbKozaNo = New Global.System.Data.DataColumn("TbKozaNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTbKozaNo)
            Me.columnTbKozaKana = New Global.System.Data.DataColumn("TbKozaKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTbKozaKana)
            Me.columnTbKozaName = New Global.System.Data.DataColumn("TbKozaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTbKozaName)
            Me.columnTekiyo = New Global.System.Data.DataColumn("Tekiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyo)
            Me.columnFuriKin = New Global.System.Data.DataColumn("FuriKin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuriKin)
            Me.columnFuriSu = New Global.System.Data.DataColumn("FuriSu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFuriSu)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKubn, Me.columnBan}, true))
            Me.columnKubn.AllowDBNull = false
            Me.columnBan.AllowDBNull = false
            Me.columnPayDay.AllowDBNull = false
            Me.columnSbCode.AllowDBNull = false
            Me.columnSbName.MaxLength = 8
            Me.columnBtCode.AllowDBNull = false
            Me.columnBtName.MaxLength = 8
            Me.columnToCode.AllowDBNull = false
            Me.columnToName.MaxLength = 8
            Me.columnTbCode.AllowDBNull = false
            Me.columnTbkKana.MaxLength = 32
            Me.columnTbkName.MaxLength = 32
            Me.columnTbsKana.MaxLength = 32
            Me.columnTbsName.MaxLength = 32
            Me.columnTbyName.MaxLength = 8
            Me.columnTbKozaKana.MaxLength = 40
            Me.columnTbKozaName.MaxLength = 40
            Me.columnTekiyo.MaxLength = 64
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPAIDHEADRow() As PAIDHEADRow
            Return CType(Me.NewRow,PAIDHEADRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PAIDHEADRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PAIDHEADRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PAIDHEADRowChanged(Me, New PAIDHEADRowChangeEvent(CType(e.Row,PAIDHEADRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PAIDHEADRowChanging(Me, New PAIDHEADRowChangeEvent(CType(e.Row,PAIDHEADRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PAIDHEADRowDeleted(Me, New PAIDHEADRowChangeEvent(CType(e.Row,PAIDHEADRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PAIDHEADRowDeleting(Me, New PAIDHEADRowChangeEvent(CType(e.Row,PAIDHEADRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePAIDHEADRow(ByVal row As PAIDHEADRow)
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
            attribute2.FixedValue = "PAIDHEADDataTable"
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
    
End Class
