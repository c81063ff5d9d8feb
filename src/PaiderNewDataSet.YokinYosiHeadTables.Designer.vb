Option Strict Off
Option Explicit On

Partial Public Class PaiderNewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PAIDYOKINDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PAIDYOKINDataTable = CType(MyBase.Clone,PAIDYOKINDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PAIDYOKINDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCode = MyBase.Columns("Code")
            Me.columnKana = MyBase.Columns("Kana")
            Me.columnName = MyBase.Columns("Name")
            Me.columnRKana = MyBase.Columns("RKana")
            Me.columnRName = MyBase.Columns("RName")
            Me.columnRCode = MyBase.Columns("RCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnKana = New Global.System.Data.DataColumn("Kana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKana)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnRKana = New Global.System.Data.DataColumn("RKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRKana)
            Me.columnRName = New Global.System.Data.DataColumn("RName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRName)
            Me.columnRCode = New Global.System.Data.DataColumn("RCode", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCode}, true))
            Me.columnCode.AllowDBNull = false
            Me.columnCode.Unique = true
            Me.columnKana.MaxLength = 32
            Me.columnName.MaxLength = 32
            Me.columnRKana.MaxLength = 8
            Me.columnRName.MaxLength = 8
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPAIDYOKINRow() As PAIDYOKINRow
            Return CType(Me.NewRow,PAIDYOKINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PAIDYOKINRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PAIDYOKINRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PAIDYOKINRowChangedEvent) Is Nothing) Then
                RaiseEvent PAIDYOKINRowChanged(Me, New PAIDYOKINRowChangeEvent(CType(e.Row,PAIDYOKINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PAIDYOKINRowChangingEvent) Is Nothing) Then
                RaiseEvent PAIDYOKINRowChanging(Me, New PAIDYOKINRowChangeEvent(CType(e.Row,PAIDYOKINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PAIDYOKINRowDeletedEvent) Is Nothing) Then
                RaiseEvent PAIDYOKINRowDeleted(Me, New PAIDYOKINRowChangeEvent(CType(e.Row,PAIDYOKINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PAIDYOKINRowDeletingEvent) Is Nothing) Then
                RaiseEvent PAIDYOKINRowDeleting(Me, New PAIDYOKINRowChangeEvent(CType(e.Row,PAIDYOKINRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePAIDYOKINRow(ByVal row As PAIDYOKINRow)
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
            attribute2.FixedValue = "PAIDYOKINDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PAIDYOSIHEADDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnTbCode As Global.System.Data.DataColumn
        
        Private columnSbCode As Global.System.Data.DataColumn
        
        Private columnSbName As Global.System.Data.DataColumn
        
        Private columnBtCode As Global.System.Data.DataColumn
        
        Private columnBtName As Global.System.Data.DataColumn
        
        Private columnToCode As Global.System.Data.DataColumn
        
        Private columnToName As Global.System.Data.DataColumn
        
        Private columnYosiName As Global.System.Data.DataColumn
        
        Private columnMei_Gyo As Global.System.Data.DataColumn
        
        Private columnMei_Ret As Global.System.Data.DataColumn
        
        Private columnMei_Sosu As Global.System.Data.DataColumn
        
        Private columnMh_TatKan As Global.System.Data.DataColumn
        
        Private columnMh_YokKan As Global.System.Data.DataColumn
        
        Private columnMh_Colps As Global.System.Data.DataColumn
        
        Private columnYosiSize As Global.System.Data.DataColumn
        
        Private columnYosiLeioutFile As Global.System.Data.DataColumn
        
        Private columnKs_Doko As Global.System.Data.DataColumn
        
        Private columnKs_Ginko As Global.System.Data.DataColumn
        
        Private columnKs_Sinkin As Global.System.Data.DataColumn
        
        Private columnKs_Sinso As Global.System.Data.DataColumn
        
        Private columnKs_Nokyo As Global.System.Data.DataColumn
        
        Private columnKs_Sonta As Global.System.Data.DataColumn
        
        Private columnSndTaniKbn As Global.System.Data.DataColumn
        
        Private columnSndGyoKbn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PAIDYOSIHEAD"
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
        Public ReadOnly Property TbCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTbCode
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
        Public ReadOnly Property YosiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYosiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mei_GyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMei_Gyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mei_RetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMei_Ret
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mei_SosuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMei_Sosu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mh_TatKanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMh_TatKan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mh_YokKanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMh_YokKan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mh_ColpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMh_Colps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YosiSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYosiSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YosiLeioutFileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYosiLeioutFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ks_DokoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKs_Doko
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ks_GinkoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKs_Ginko
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ks_SinkinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKs_Sinkin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ks_SinsoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKs_Sinso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ks_NokyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKs_Nokyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ks_SontaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKs_Sonta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SndTaniKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSndTaniKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SndGyoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSndGyoKbn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PAIDYOSIHEADRow
            Get
                Return CType(Me.Rows(index),PAIDYOSIHEADRow)
            End Get
        End Property
        
        Public Event PAIDYOSIHEADRowChanging As PAIDYOSIHEADRowChangeEventHandler
        
        Public Event PAIDYOSIHEADRowChanged As PAIDYOSIHEADRowChangeEventHandler
        
        Public Event PAIDYOSIHEADRowDeleting As PAIDYOSIHEADRowChangeEventHandler
        
        Public Event PAIDYOSIHEADRowDeleted As PAIDYOSIHEADRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPAIDYOSIHEADRow(ByVal row As PAIDYOSIHEADRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPAIDYOSIHEADRow( _
                    ByVal Code As Decimal,  _
                    ByVal TbCode As Decimal,  _
                    ByVal SbCode As Decimal,  _
                    ByVal SbName As String,  _
                    ByVal BtCode As Decimal,  _
                    ByVal BtName As String,  _
                    ByVal ToCode As Decimal,  _
                    ByVal ToName As String,  _
                    ByVal YosiName As String,  _
                    ByVal Mei_Gyo As Decimal,  _
                    ByVal Mei_Ret As Decimal,  _
                    ByVal Mei_Sosu As Decimal,  _
                    ByVal Mh_TatKan As Decimal,  _
                    ByVal Mh_YokKan As Decimal,  _
                    ByVal Mh_Colps As Decimal,  _
                    ByVal YosiSize As Decimal,  _
                    ByVal YosiLeioutFile As String,  _
                    ByVal Ks_Doko As Decimal,  _
                    ByVal Ks_Ginko As Decimal,  _
                    ByVal Ks_Sinkin As Decimal,  _
                    ByVal Ks_Sinso As Decimal,  _
                    ByVal Ks_Nokyo As Decimal,  _
                    ByVal Ks_Sonta As Decimal,  _
                    ByVal SndTaniKbn As Decimal,  _
                    ByVal SndGyoKbn As Decimal) As PAIDYOSIHEADRow
            Dim rowPAIDYOSIHEADRow As PAIDYOSIHEADRow = CType(Me.NewRow,PAIDYOSIHEADRow)
            Dim columnValuesArray() As Object = New Object() {Code, TbCode, SbCode, SbName, BtCode, BtName, ToCode, ToName, YosiName, Mei_Gyo, Mei_Ret, Mei_Sosu, Mh_TatKan, Mh_YokKan, Mh_Colps, YosiSize, YosiLeioutFile, Ks_Doko, Ks_Ginko, Ks_Sinkin, Ks_Sinso, Ks_Nokyo, Ks_Sonta, SndTaniKbn, SndGyoKbn}
            rowPAIDYOSIHEADRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPAIDYOSIHEADRow)
            Return rowPAIDYOSIHEADRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCode(ByVal Code As Decimal) As PAIDYOSIHEADRow
            Return CType(Me.Rows.Find(New Object() {Code}),PAIDYOSIHEADRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PAIDYOSIHEADDataTable = CType(MyBase.Clone,PAIDYOSIHEADDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PAIDYOSIHEADDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCode = MyBase.Columns("Code")
            Me.columnTbCode = MyBase.Columns("TbCode")
            Me.columnSbCode = MyBase.Columns("SbCode")
            Me.columnSbName = MyBase.Columns("SbName")
            Me.columnBtCode = MyBase.Columns("BtCode")
            Me.columnBtName = MyBase.Columns("BtName")
            Me.columnToCode = MyBase.Columns("ToCode")
            Me.columnToName = MyBase.Columns("ToName")
            Me.columnYosiName = MyBase.Columns("YosiName")
            Me.columnMei_Gyo = MyBase.Columns("Mei_Gyo")
            Me.columnMei_Ret = MyBase.Columns("Mei_Ret")
            Me.columnMei_Sosu = MyBase.Columns("Mei_Sosu")
            Me.columnMh_TatKan = MyBase.Columns("Mh_TatKan")
            Me.columnMh_YokKan = MyBase.Columns("Mh_YokKan")
            Me.columnMh_Colps = MyBase.Columns("Mh_Colps")
            Me.columnYosiSize = MyBase.Columns("YosiSize")
            Me.columnYosiLeioutFile = MyBase.Columns("YosiLeioutFile")
            Me.columnKs_Doko = MyBase.Columns("Ks_Doko")
            Me.columnKs_Ginko = MyBase.Columns("Ks_Ginko")
            Me.columnKs_Sinkin = MyBase.Columns("Ks_Sinkin")
            Me.columnKs_Sinso = MyBase.Columns("Ks_Sinso")
            Me.columnKs_Nokyo = MyBase.Columns("Ks_Nokyo")
            Me.columnKs_Sonta = MyBase.Columns("Ks_Sonta")
            Me.columnSndTaniKbn = MyBase.Columns("SndTaniKbn")
            Me.columnSndGyoKbn = MyBase.Columns("SndGyoKbn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnTbCode = New Global.System.Data.DataColumn("TbCode", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTbCode)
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
            Me.columnYosiName = New Global.System.Data.DataColumn("YosiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosiName)
            Me.columnMei_Gyo = New Global.System.Data.DataColumn("Mei_Gyo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMei_Gyo)
            Me.columnMei_Ret = New Global.System.Data.DataColumn("Mei_Ret", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMei_Ret)
            Me.columnMei_Sosu = New Global.System.Data.DataColumn("Mei_Sosu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMei_Sosu)
            Me.columnMh_TatKan = New Global.System.Data.DataColumn("Mh_TatKan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMh_TatKan)
            Me.columnMh_YokKan = New Global.System.Data.DataColumn("Mh_YokKan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMh_YokKan)
            Me.columnMh_Colps = New Global.System.Data.DataColumn("Mh_Colps", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMh_Colps)
            Me.columnYosiSize = New Global.System.Data.DataColumn("YosiSize", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosiSize)
            Me.columnYosiLeioutFile = New Global.System.Data.DataColumn("YosiLeioutFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosiLeioutFile)
            Me.columnKs_Doko = New Global.System.Data.DataColumn("Ks_Doko", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKs_Doko)
            Me.columnKs_Ginko = New Global.System.Data.DataColumn("Ks_Ginko", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKs_Ginko)
            Me.columnKs_Sinkin = New Global.System.Data.DataColumn("Ks_Sinkin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKs_Sinkin)
            Me.columnKs_Sinso = New Global.System.Data.DataColumn("Ks_Sinso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKs_Sinso)
            Me.columnKs_Nokyo = New Global.System.Data.DataColumn("Ks_Nokyo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKs_Nokyo)
            Me.columnKs_Sonta = New Global.System.Data.DataColumn("Ks_Sonta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKs_Sonta)
            Me.columnSndTaniKbn = New Global.System.Data.DataColumn("SndTaniKbn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSndTaniKbn)
            Me.columnSndGyoKbn = New Global.System.Data.DataColumn("SndGyoKbn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSndGyoKbn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCode}, true))
            Me.columnCode.AllowDBNull = false
            Me.columnCode.Unique = true
            Me.columnTbCode.AllowDBNull = false
            Me.columnSbCode.AllowDBNull = false
            Me.columnSbName.MaxLength = 8
            Me.columnBtCode.AllowDBNull = false
            Me.columnBtName.MaxLength = 8
            Me.columnToCode.AllowDBNull = false
            Me.columnToName.MaxLength = 8
            Me.columnYosiName.MaxLength = 64
            Me.columnYosiLeioutFile.MaxLength = 256
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPAIDYOSIHEADRow() As PAIDYOSIHEADRow
            Return CType(Me.NewRow,PAIDYOSIHEADRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PAIDYOSIHEADRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PAIDYOSIHEADRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PAIDYOSIHEADRowChangedEvent) Is Nothing) Then
                RaiseEvent PAIDYOSIHEADRowChanged(Me, New PAIDYOSIHEADRowChangeEvent(CType(e.Row,PAIDYOSIHEADRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
