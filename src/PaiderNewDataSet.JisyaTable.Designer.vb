Option Strict Off
Option Explicit On

Partial Public Class PaiderNewDataSet
	Inherits Global.System.Data.DataSet
	
    Partial Public Class PAIDJISYADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddPAIDJISYARow(ByVal RowNo As Decimal, ByVal JName As String, ByVal JKana As String, ByVal Ubin As String, ByVal Jyusyo As String, ByVal Tel As String, ByVal Fax As String, ByVal ZHasu As Decimal, ByVal Hik_Kin As Decimal, ByVal Hik_Code As Decimal, ByVal K1_Kin As Decimal, ByVal K1_Code As Decimal, ByVal K2_Kin As Decimal, ByVal K2_Code As Decimal, ByVal K3_Kin As Decimal, ByVal K3_Code As Decimal, ByVal K1_DokoDoten As Decimal, ByVal K1_DokoTaten As Decimal, ByVal K1_Tako As Decimal, ByVal K2_DokoDoten As Decimal, ByVal K2_DokoTaten As Decimal, ByVal K2_Tako As Decimal, ByVal K3_DokoDoten As Decimal, ByVal K3_DokoTaten As Decimal, ByVal K3_Tako As Decimal) As PAIDJISYARow
            Dim rowPAIDJISYARow As PAIDJISYARow = CType(Me.NewRow,PAIDJISYARow)
            Dim columnValuesArray() As Object = New Object() {RowNo, JName, JKana, Ubin, Jyusyo, Tel, Fax, ZHasu, Hik_Kin, Hik_Code, K1_Kin, K1_Code, K2_Kin, K2_Code, K3_Kin, K3_Code, K1_DokoDoten, K1_DokoTaten, K1_Tako, K2_DokoDoten, K2_DokoTaten, K2_Tako, K3_DokoDoten, K3_DokoTaten, K3_Tako}
            rowPAIDJISYARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPAIDJISYARow)
            Return rowPAIDJISYARow
        End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function FindByRowNo(ByVal RowNo As Decimal) As PAIDJISYARow
            Return CType(Me.Rows.Find(New Object() {RowNo}),PAIDJISYARow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PAIDJISYADataTable = CType(MyBase.Clone,PAIDJISYADataTable)
			cln.InitVars
			Return cln
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PAIDJISYADataTable
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Sub InitVars()
			Me.columnRowNo = MyBase.Columns("RowNo")
			Me.columnJName = MyBase.Columns("JName")
			Me.columnJKana = MyBase.Columns("JKana")
			Me.columnUbin = MyBase.Columns("Ubin")
			Me.columnJyusyo = MyBase.Columns("Jyusyo")
			Me.columnTel = MyBase.Columns("Tel")
			Me.columnFax = MyBase.Columns("Fax")
			Me.columnZHasu = MyBase.Columns("ZHasu")
			Me.columnHik_Kin = MyBase.Columns("Hik_Kin")
			Me.columnHik_Code = MyBase.Columns("Hik_Code")
			Me.columnK1_Kin = MyBase.Columns("K1_Kin")
			Me.columnK1_Code = MyBase.Columns("K1_Code")
			Me.columnK2_Kin = MyBase.Columns("K2_Kin")
			Me.columnK2_Code = MyBase.Columns("K2_Code")
			Me.columnK3_Kin = MyBase.Columns("K3_Kin")
			Me.columnK3_Code = MyBase.Columns("K3_Code")
			Me.columnK1_DokoDoten = MyBase.Columns("K1_DokoDoten")
			Me.columnK1_DokoTaten = MyBase.Columns("K1_DokoTaten")
			Me.columnK1_Tako = MyBase.Columns("K1_Tako")
			Me.columnK2_DokoDoten = MyBase.Columns("K2_DokoDoten")
			Me.columnK2_DokoTaten = MyBase.Columns("K2_DokoTaten")
			Me.columnK2_Tako = MyBase.Columns("K2_Tako")
			Me.columnK3_DokoDoten = MyBase.Columns("K3_DokoDoten")
			Me.columnK3_DokoTaten = MyBase.Columns("K3_DokoTaten")
			Me.columnK3_Tako = MyBase.Columns("K3_Tako")
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private Sub InitClass()
			Me.columnRowNo = New Global.System.Data.DataColumn("RowNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowNo)
			Me.columnJName = New Global.System.Data.DataColumn("JName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJName)
			Me.columnJKana = New Global.System.Data.DataColumn("JKana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJKana)
			Me.columnUbin = New Global.System.Data.DataColumn("Ubin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUbin)
			Me.columnJyusyo = New Global.System.Data.DataColumn("Jyusyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJyusyo)
			Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
			Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
			Me.columnZHasu = New Global.System.Data.DataColumn("ZHasu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZHasu)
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
			Me.columnK1_DokoDoten = New Global.System.Data.DataColumn("K1_DokoDoten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK1_DokoDoten)
			Me.columnK1_DokoTaten = New Global.System.Data.DataColumn("K1_DokoTaten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK1_DokoTaten)
			Me.columnK1_Tako = New Global.System.Data.DataColumn("K1_Tako", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK1_Tako)
			Me.columnK2_DokoDoten = New Global.System.Data.DataColumn("K2_DokoDoten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK2_DokoDoten)
			Me.columnK2_DokoTaten = New Global.System.Data.DataColumn("K2_DokoTaten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK2_DokoTaten)
			Me.columnK2_Tako = New Global.System.Data.DataColumn("K2_Tako", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK2_Tako)
			Me.columnK3_DokoDoten = New Global.System.Data.DataColumn("K3_DokoDoten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK3_DokoDoten)
			Me.columnK3_DokoTaten = New Global.System.Data.DataColumn("K3_DokoTaten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK3_DokoTaten)
			Me.columnK3_Tako = New Global.System.Data.DataColumn("K3_Tako", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnK3_Tako)
			Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRowNo}, true))
			Me.columnRowNo.AllowDBNull = false
			Me.columnRowNo.Unique = true
			Me.columnJName.AllowDBNull = false
			Me.columnJName.MaxLength = 40
			Me.columnJKana.AllowDBNull = false
			Me.columnJKana.MaxLength = 40
			Me.columnUbin.MaxLength = 10
			Me.columnJyusyo.MaxLength = 256
			Me.columnTel.MaxLength = 20
			Me.columnFax.MaxLength = 20
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function NewPAIDJISYARow() As PAIDJISYARow
            Return CType(Me.NewRow,PAIDJISYARow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PAIDJISYARow(builder)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PAIDJISYARow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			If (Not (Me.PAIDJISYARowChangedEvent) Is Nothing) Then
				RaiseEvent PAIDJISYARowChanged(Me, New PAIDJISYARowChangeEvent(CType(e.Row,PAIDJISYARow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			If (Not (Me.PAIDJISYARowChangingEvent) Is Nothing) Then
				RaiseEvent PAIDJISYARowChanging(Me, New PAIDJISYARowChangeEvent(CType(e.Row,PAIDJISYARow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			If (Not (Me.PAIDJISYARowDeletedEvent) Is Nothing) Then
				RaiseEvent PAIDJISYARowDeleted(Me, New PAIDJISYARowChangeEvent(CType(e.Row,PAIDJISYARow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			If (Not (Me.PAIDJISYARowDeletingEvent) Is Nothing) Then
				RaiseEvent PAIDJISYARowDeleting(Me, New PAIDJISYARowChangeEvent(CType(e.Row,PAIDJISYARow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub RemovePAIDJISYARow(ByVal row As PAIDJISYARow)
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
            attribute2.FixedValue = "PAIDJISYADataTable"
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
	Partial Public Class PAIDKIKANDataTable
		Inherits Global.System.Data.DataTable
		Implements Global.System.Collections.IEnumerable
		
		Private columnCode As Global.System.Data.DataColumn
		
		Private columnKana As Global.System.Data.DataColumn
		
		Private columnName As Global.System.Data.DataColumn
		
		Private columnRKana As Global.System.Data.DataColumn
		
		Private columnRName As Global.System.Data.DataColumn
		
		Private columnRCode As Global.System.Data.DataColumn
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			MyBase.New
			Me.TableName = "PAIDKIKAN"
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
		Public ReadOnly Property RKanaColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnRKana
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property RNameColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnRName
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property RCodeColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnRCode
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
		Public Default ReadOnly Property Item(ByVal index As Integer) As PAIDKIKANRow
			Get
				Return CType(Me.Rows(index),PAIDKIKANRow)
			End Get
		End Property
		
		Public Event PAIDKIKANRowChanging As PAIDKIKANRowChangeEventHandler
		
		Public Event PAIDKIKANRowChanged As PAIDKIKANRowChangeEventHandler
		
		Public Event PAIDKIKANRowDeleting As PAIDKIKANRowChangeEventHandler
		
		Public Event PAIDKIKANRowDeleted As PAIDKIKANRowChangeEventHandler
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overloads Sub AddPAIDKIKANRow(ByVal row As PAIDKIKANRow)
			Me.Rows.Add(row)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overloads Function AddPAIDKIKANRow(ByVal Code As Decimal, ByVal Kana As String, ByVal Name As String, ByVal RKana As String, ByVal RName As String, ByVal RCode As Decimal) As PAIDKIKANRow
			Dim rowPAIDKIKANRow As PAIDKIKANRow = CType(Me.NewRow,PAIDKIKANRow)
			Dim columnValuesArray() As Object = New Object() {Code, Kana, Name, RKana, RName, RCode}
			rowPAIDKIKANRow.ItemArray = columnValuesArray
			Me.Rows.Add(rowPAIDKIKANRow)
			Return rowPAIDKIKANRow
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function FindByCode(ByVal Code As Decimal) As PAIDKIKANRow
            Return CType(Me.Rows.Find(New Object() {Code}),PAIDKIKANRow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overrides Function Clone() As Global.System.Data.DataTable
			Dim cln As PAIDKIKANDataTable = CType(MyBase.Clone,PAIDKIKANDataTable)
			cln.InitVars
			Return cln
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
			Return New PAIDKIKANDataTable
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
		Public Function NewPAIDKIKANRow() As PAIDKIKANRow
			Return CType(Me.NewRow,PAIDKIKANRow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
			Return New PAIDKIKANRow(builder)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(PAIDKIKANRow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			If (Not (Me.PAIDKIKANRowChangedEvent) Is Nothing) Then
				RaiseEvent PAIDKIKANRowChanged(Me, New PAIDKIKANRowChangeEvent(CType(e.Row,PAIDKIKANRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			If (Not (Me.PAIDKIKANRowChangingEvent) Is Nothing) Then
				RaiseEvent PAIDKIKANRowChanging(Me, New PAIDKIKANRowChangeEvent(CType(e.Row,PAIDKIKANRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			If (Not (Me.PAIDKIKANRowDeletedEvent) Is Nothing) Then
				RaiseEvent PAIDKIKANRowDeleted(Me, New PAIDKIKANRowChangeEvent(CType(e.Row,PAIDKIKANRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			If (Not (Me.PAIDKIKANRowDeletingEvent) Is Nothing) Then
				RaiseEvent PAIDKIKANRowDeleting(Me, New PAIDKIKANRowChangeEvent(CType(e.Row,PAIDKIKANRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub RemovePAIDKIKANRow(ByVal row As PAIDKIKANRow)
			Me.Rows.Remove(row)
		End Sub
		
	End Class
	
End Class
