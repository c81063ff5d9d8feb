Option Strict Off
Option Explicit On

Partial Public Class PaiderNewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PAIDYOSIHEADDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PAIDYOSIHEADRowChangingEvent) Is Nothing) Then
                RaiseEvent PAIDYOSIHEADRowChanging(Me, New PAIDYOSIHEADRowChangeEvent(CType(e.Row,PAIDYOSIHEADRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PAIDYOSIHEADRowDeletedEvent) Is Nothing) Then
                RaiseEvent PAIDYOSIHEADRowDeleted(Me, New PAIDYOSIHEADRowChangeEvent(CType(e.Row,PAIDYOSIHEADRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PAIDYOSIHEADRowDeletingEvent) Is Nothing) Then
                RaiseEvent PAIDYOSIHEADRowDeleting(Me, New PAIDYOSIHEADRowChangeEvent(CType(e.Row,PAIDYOSIHEADRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePAIDYOSIHEADRow(ByVal row As PAIDYOSIHEADRow)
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
            attribute2.FixedValue = "PAIDYOSIHEADDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PAIDYOSIMEISAIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnGyo As Global.System.Data.DataColumn
        
        Private columnYosiLayoutKbn As Global.System.Data.DataColumn
        
        Private columnI_Code As Global.System.Data.DataColumn
        
        Private columnCl_Colps As Global.System.Data.DataColumn
        
        Private columnWs_Top As Global.System.Data.DataColumn
        
        Private columnWs_Left As Global.System.Data.DataColumn
        
        Private columnWs_Height As Global.System.Data.DataColumn
        
        Private columnWs_Width As Global.System.Data.DataColumn
        
        Private columnRp_Kaisu As Global.System.Data.DataColumn
        
        Private columnRp_Kan As Global.System.Data.DataColumn
        
        Private columnFn_Name As Global.System.Data.DataColumn
        
        Private columnFn_Size As Global.System.Data.DataColumn
        
        Private columnAllign As Global.System.Data.DataColumn
        
        Private columnPageKubn As Global.System.Data.DataColumn
        
        Private columnWakuKbn As Global.System.Data.DataColumn
        
        Private columnVertAllign As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PAIDYOSIMEISAI"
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
        Public ReadOnly Property GyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YosiLayoutKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYosiLayoutKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property I_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnI_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cl_ColpsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCl_Colps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ws_TopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWs_Top
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ws_LeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWs_Left
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ws_HeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWs_Height
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ws_WidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWs_Width
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rp_KaisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRp_Kaisu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rp_KanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRp_Kan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fn_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFn_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fn_SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFn_Size
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllign
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PageKubnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPageKubn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VertAllignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVertAllign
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PAIDYOSIMEISAIRow
            Get
                Return CType(Me.Rows(index),PAIDYOSIMEISAIRow)
            End Get
        End Property
        
        Public Event PAIDYOSIMEISAIRowChanging As PAIDYOSIMEISAIRowChangeEventHandler
        
        Public Event PAIDYOSIMEISAIRowChanged As PAIDYOSIMEISAIRowChangeEventHandler
        
        Public Event PAIDYOSIMEISAIRowDeleting As PAIDYOSIMEISAIRowChangeEventHandler
        
        Public Event PAIDYOSIMEISAIRowDeleted As PAIDYOSIMEISAIRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPAIDYOSIMEISAIRow(ByVal row As PAIDYOSIMEISAIRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPAIDYOSIMEISAIRow( _
                    ByVal Code As Decimal,  _
                    ByVal Gyo As Decimal,  _
                    ByVal YosiLayoutKbn As Decimal,  _
                    ByVal I_Code As Decimal,  _
                    ByVal Cl_Colps As Decimal,  _
                    ByVal Ws_Top As Decimal,  _
                    ByVal Ws_Left As Decimal,  _
                    ByVal Ws_Height As Decimal,  _
                    ByVal Ws_Width As Decimal,  _
                    ByVal Rp_Kaisu As Decimal,  _
                    ByVal Rp_Kan As Decimal,  _
                    ByVal Fn_Name As String,  _
                    ByVal Fn_Size As Decimal,  _
                    ByVal Allign As Decimal,  _
                    ByVal PageKubn As Decimal,  _
                    ByVal WakuKbn As Decimal,  _
                    ByVal VertAllign As Decimal) As PAIDYOSIMEISAIRow
            Dim rowPAIDYOSIMEISAIRow As PAIDYOSIMEISAIRow = CType(Me.NewRow,PAIDYOSIMEISAIRow)
            Dim columnValuesArray() As Object = New Object() {Code, Gyo, YosiLayoutKbn, I_Code, Cl_Colps, Ws_Top, Ws_Left, Ws_Height, Ws_Width, Rp_Kaisu, Rp_Kan, Fn_Name, Fn_Size, Allign, PageKubn, WakuKbn, VertAllign}
            rowPAIDYOSIMEISAIRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPAIDYOSIMEISAIRow)
            Return rowPAIDYOSIMEISAIRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCodeGyo(ByVal Code As Decimal, ByVal Gyo As Decimal) As PAIDYOSIMEISAIRow
            Return CType(Me.Rows.Find(New Object() {Code, Gyo}),PAIDYOSIMEISAIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PAIDYOSIMEISAIDataTable = CType(MyBase.Clone,PAIDYOSIMEISAIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PAIDYOSIMEISAIDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCode = MyBase.Columns("Code")
            Me.columnGyo = MyBase.Columns("Gyo")
            Me.columnYosiLayoutKbn = MyBase.Columns("YosiLayoutKbn")
            Me.columnI_Code = MyBase.Columns("I_Code")
            Me.columnCl_Colps = MyBase.Columns("Cl_Colps")
            Me.columnWs_Top = MyBase.Columns("Ws_Top")
            Me.columnWs_Left = MyBase.Columns("Ws_Left")
            Me.columnWs_Height = MyBase.Columns("Ws_Height")
            Me.columnWs_Width = MyBase.Columns("Ws_Width")
            Me.columnRp_Kaisu = MyBase.Columns("Rp_Kaisu")
            Me.columnRp_Kan = MyBase.Columns("Rp_Kan")
            Me.columnFn_Name = MyBase.Columns("Fn_Name")
            Me.columnFn_Size = MyBase.Columns("Fn_Size")
            Me.columnAllign = MyBase.Columns("Allign")
            Me.columnPageKubn = MyBase.Columns("PageKubn")
            Me.columnWakuKbn = MyBase.Columns("WakuKbn")
            Me.columnVertAllign = MyBase.Columns("VertAllign")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnGyo = New Global.System.Data.DataColumn("Gyo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGyo)
            Me.columnYosiLayoutKbn = New Global.System.Data.DataColumn("YosiLayoutKbn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYosiLayoutKbn)
            Me.columnI_Code = New Global.System.Data.DataColumn("I_Code", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnI_Code)
            Me.columnCl_Colps = New Global.System.Data.DataColumn("Cl_Colps", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCl_Colps)
            Me.columnWs_Top = New Global.System.Data.DataColumn("Ws_Top", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWs_Top)
            Me.columnWs_Left = New Global.System.Data.DataColumn("Ws_Left", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWs_Left)
            Me.columnWs_Height = New Global.System.Data.DataColumn("Ws_Height", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWs_Height)
            Me.columnWs_Width = New Global.System.Data.DataColumn("Ws_Width", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWs_Width)
            Me.columnRp_Kaisu = New Global.System.Data.DataColumn("Rp_Kaisu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRp_Kaisu)
            Me.columnRp_Kan = New Global.System.Data.DataColumn("Rp_Kan", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRp_Kan)
            Me.columnFn_Name = New Global.System.Data.DataColumn("Fn_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFn_Name)
            Me.columnFn_Size = New Global.System.Data.DataColumn("Fn_Size", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFn_Size)
            Me.columnAllign = New Global.System.Data.DataColumn("Allign", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllign)
            Me.columnPageKubn = New Global.System.Data.DataColumn("PageKubn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageKubn)
            Me.columnWakuKbn = New Global.System.Data.DataColumn("WakuKbn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWakuKbn)
            Me.columnVertAllign = New Global.System.Data.DataColumn("VertAllign", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVertAllign)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCode, Me.columnGyo}, true))
            Me.columnCode.AllowDBNull = false
            Me.columnGyo.AllowDBNull = false
            Me.columnFn_Name.MaxLength = 64
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPAIDYOSIMEISAIRow() As PAIDYOSIMEISAIRow
            Return CType(Me.NewRow,PAIDYOSIMEISAIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PAIDYOSIMEISAIRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PAIDYOSIMEISAIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PAIDYOSIMEISAIRowChangedEvent) Is Nothing) Then
                RaiseEvent PAIDYOSIMEISAIRowChanged(Me, New PAIDYOSIMEISAIRowChangeEvent(CType(e.Row,PAIDYOSIMEISAIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PAIDYOSIMEISAIRowChangingEvent) Is Nothing) Then
                RaiseEvent PAIDYOSIMEISAIRowChanging(Me, New PAIDYOSIMEISAIRowChangeEvent(CType(e.Row,PAIDYOSIMEISAIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PAIDYOSIMEISAIRowDeletedEvent) Is Nothing) Then
                RaiseEvent PAIDYOSIMEISAIRowDeleted(Me, New PAIDYOSIMEISAIRowChangeEvent(CType(e.Row,PAIDYOSIMEISAIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PAIDYOSIMEISAIRowDeletingEvent) Is Nothing) Then
                RaiseEvent PAIDYOSIMEISAIRowDeleting(Me, New PAIDYOSIMEISAIRowChangeEvent(CType(e.Row,PAIDYOSIMEISAIRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePAIDYOSIMEISAIRow(ByVal row As PAIDYOSIMEISAIRow)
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
            attribute2.FixedValue = "PAIDYOSIMEISAIDataTable"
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
    Partial Public Class PAIDSENDMEISAIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSndBan As Global.System.Data.DataColumn
        
        Private columnSndKaisu As Global.System.Data.DataColumn
        
        Private columnTuBan As Global.System.Data.DataColumn
        
        Private columnTuGyo As Global.System.Data.DataColumn
        
        Private columnBK_Kana As Global.System.Data.DataColumn
        
        Private columnBK_Name As Global.System.Data.DataColumn
        
        Private columnBL_Kana As Global.System.Data.DataColumn
        
        Private columnBL_Name As Global.System.Data.DataColumn
        
        Private columnYCode As Global.System.Data.DataColumn
        
        Private columnKozaNo As Global.System.Data.DataColumn
        
        Private columnKozaKana As Global.System.Data.DataColumn
        
        Private columnKozaName As Global.System.Data.DataColumn
        
        Private columnKCode As Global.System.Data.DataColumn
        
        Private columnFg_Tourok As Global.System.Data.DataColumn
        
        Private columnTrk_Code As Global.System.Data.DataColumn
        
        Private columnFuriKin As Global.System.Data.DataColumn
        
        Private columnTkKubun As Global.System.Data.DataColumn
        
        Private columnFhoho As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PAIDSENDMEISAI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event PAIDSENDMEISAIRowChanging As PAIDSENDMEISAIRowChangeEventHandler
        
        Public Event PAIDSENDMEISAIRowChanged As PAIDSENDMEISAIRowChangeEventHandler
        
        Public Event PAIDSENDMEISAIRowDeleting As PAIDSENDMEISAIRowChangeEventHandler
        
        Public Event PAIDSENDMEISAIRowDeleted As PAIDSENDMEISAIRowChangeEventHandler
        
    End Class
    
End Class
