' Defines a typed DataSet whose nested tables wrap DataTable with named column accessors, typed
' row creation, lookup, removal and typed row events. Each table holds its DataColumn objects in
' fields. PAIDPASSWORD's InitClass creates them with their constraints on a new table, and
' InitVars looks them up again by name after Clone or deserialization; any path that replaces the
' column set must rebind them the same way. NewRowFromBuilder makes NewRow return the typed row
' class, and the On... overrides pass base row notifications on to typed events.
' GetTypedTableSchema builds the XML schema type for a table and adds the dataset schema to the
' caller's set if no matching copy is already there.
Partial Public Class PaiderNewDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PAIDPASSWORDDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into the instance that CreateInstance returns, so
            ' this cast to the typed table succeeds. InitVars then re-reads the columns by name,
            ' so the typed fields point at the clone's own column objects and not at columns left
            ' over from construction.
            Dim cln As PAIDPASSWORDDataTable = CType(MyBase.Clone,PAIDPASSWORDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs an empty table of the same kind, as
            ' Clone does. Returning a plain DataTable here would make the cast in Clone fail.
            Return New PAIDPASSWORDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnUserName = MyBase.Columns("UserName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' UserID is Decimal, and Password and UserName are strings. Each column is created
            ' before it is added, so the field and the collection entry are the same object.
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            ' The final True makes this unique constraint the table's primary key. That lets
            ' Rows.Find look rows up by UserID, and a second row with the same UserID is rejected
            ' when it is added.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUserID}, true))
            Me.columnUserID.AllowDBNull = false
            Me.columnUserID.Unique = true
            ' Password may not be null, and a row that lacks it is refused on Rows.Add. MaxLength
            ' 10 rejects any longer string when it is assigned. For example, an 11-character
            ' password fails, while a 10-character one is accepted.
            Me.columnPassword.AllowDBNull = false
            Me.columnPassword.MaxLength = 10
            ' UserName has no AllowDBNull setting here, so it may stay null. When it is set, at
            ' most 20 characters are allowed.
            Me.columnUserName.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPAIDPASSWORDRow() As PAIDPASSWORDRow
            ' NewRow goes through NewRowFromBuilder, so the object is already a PAIDPASSWORDRow
            ' and the cast cannot fail. The row has the table's schema but stays detached until it
            ' is added to Rows.
            Return CType(Me.NewRow,PAIDPASSWORDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This is the hook that makes every row created by this table the typed row class. The
            ' casts in NewPAIDPASSWORDRow and the On... overrides depend on it.
            Return New PAIDPASSWORDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base class uses this type when it needs to know the element type of the table's
            ' rows, for example to build row arrays.
            Return GetType(PAIDPASSWORDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so ordinary RowChanged subscribers are notified before
            ' typed ones. The typed event object is built only when the implicit backing delegate
            ' field is set, which means at least one handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.PAIDPASSWORDRowChangedEvent) Is Nothing) Then
                RaiseEvent PAIDPASSWORDRowChanged(Me, New PAIDPASSWORDRowChangeEvent(CType(e.Row,PAIDPASSWORDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This runs before the change is committed. An exception thrown by a base or typed
            ' handler therefore stops the change. The typed event carries the same row and action
            ' as the base arguments.
            MyBase.OnRowChanging(e)
            If (Not (Me.PAIDPASSWORDRowChangingEvent) Is Nothing) Then
                RaiseEvent PAIDPASSWORDRowChanging(Me, New PAIDPASSWORDRowChangeEvent(CType(e.Row,PAIDPASSWORDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This fires after a row is deleted. The row object is still passed on, but its
            ' current values may no longer be readable.
            MyBase.OnRowDeleted(e)
            If (Not (Me.PAIDPASSWORDRowDeletedEvent) Is Nothing) Then
                RaiseEvent PAIDPASSWORDRowDeleted(Me, New PAIDPASSWORDRowChangeEvent(CType(e.Row,PAIDPASSWORDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This fires before deletion completes, so a handler can still read the row's current
            ' values. Throwing from here cancels the delete.
            MyBase.OnRowDeleting(e)
            If (Not (Me.PAIDPASSWORDRowDeletingEvent) Is Nothing) Then
                RaiseEvent PAIDPASSWORDRowDeleting(Me, New PAIDPASSWORDRowChangeEvent(CType(e.Row,PAIDPASSWORDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePAIDPASSWORDRow(ByVal row As PAIDPASSWORDRow)
            ' Rows.Remove takes the row out of the collection at once. It does not leave the row
            ' marked Deleted, so a later change-tracking save will not see it as a deletion. The
            ' row must belong to this table.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new dataset instance is created only to read its Namespace and serialized schema.
            ' No data is involved.
            Dim ds As PaiderNewDataSet = New PaiderNewDataSet()
            ' The first wildcard admits zero or more elements from the XML Schema namespace with
            ' lax validation, which leaves room for an inline schema.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires one element from the diffgram namespace. That is the
            ' form in which DataSet writes row data and change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Both attributes carry fixed values, so a reader can tell which dataset namespace and
            ' table type this schema stands for.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PAIDPASSWORDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The code below avoids adding a schema for the same target namespace that the
            ' caller's set already has. It adds dsSchema only when no existing schema there passes
            ' the byte comparison.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the dataset schema, serialized once. s2 is truncated and refilled
                    ' for each candidate, so s1 is never overwritten.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose serialized lengths differ are skipped without comparing
                        ' bytes. For example, 4,812 bytes against 4,790 bytes moves straight on to
                        ' the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' This compares the two streams byte by byte in step, from position 0.
                            ' It stops at the first pair that differs or once s1 has been read to
                            ' its end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the loop has run s1 to its end, the candidate counts as already
                            ' present. The type is returned without calling xs.Add, so the Finally
                            ' block still closes both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' This runs on every exit from the Try, including the early Return, so neither
                    ' memory stream is left open.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the namespace is new to the set or no stored schema matched.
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
    Partial Public Class PAIDSENDHEADDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' The table name is set before initialization, and schema setup is bracketed by
            ' BeginInit and EndInit. Column and constraint setup is therefore finished as one step
            ' when EndInit runs.
            MyBase.New
            Me.TableName = "PAIDSENDHEAD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. Settings inherited from the dataset therefore keep following
            ' whichever dataset this table joins. Locales are compared by their ToString names.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, whether or not they differ from
            ' the dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the schema and data from the serialized stream.
            ' InitVars then binds the typed column fields to the restored columns, which would
            ' otherwise stay Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SndBanColumn() As Global.System.Data.DataColumn
            Get
                ' Each of these accessors returns the column object bound in the matching field.
                ' Code can use them in expressions, sorts or bindings instead of string names, and
                ' they reflect the fields as they were last bound.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BtCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBtCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YosiCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYosiCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FuriKinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFuriKin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FuriKenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFuriKen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TorikumiDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTorikumiDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GengoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGengo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenYobiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenYobi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IraiDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIraiDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IGengoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIGengo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IGenYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIGenYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IGenMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIGenMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IGenDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIGenDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IGenYobiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIGenYobi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FX_CpCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFX_CpCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TbCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTbCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BK_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBK_Name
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
        Public ReadOnly Property Fg_SaisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFg_Saiso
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PAIDSENDHEADRow
            Get
                ' The index goes straight to Rows, so an out-of-range index throws there. The cast
                ' holds because NewRowFromBuilder only produces typed rows.
                Return CType(Me.Rows(index),PAIDSENDHEADRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed row events mirror the base row-change and row-delete notifications. In
        ''' Visual Basic, each event has an implicit backing field named after it with an Event
        ''' suffix, which is what null checks on such fields test.
        ''' </summary>
        Public Event PAIDSENDHEADRowChanging As PAIDSENDHEADRowChangeEventHandler
        
        Public Event PAIDSENDHEADRowChanged As PAIDSENDHEADRowChangeEventHandler
        
        Public Event PAIDSENDHEADRowDeleting As PAIDSENDHEADRowChangeEventHandler
        
        Public Event PAIDSENDHEADRowDeleted As PAIDSENDHEADRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPAIDSENDHEADRow(ByVal row As PAIDSENDHEADRow)
            ' The row should come from this table's NewRow and be detached. Adding a row that
            ' already belongs to a table throws, and key or null violations are reported at this
            ' point.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPAIDSENDHEADRow( _
                    ByVal SndBan As Decimal,  _
                    ByVal SndKaisu As Decimal,  _
                    ByVal SndDay As Date,  _
                    ByVal TuBan As Decimal,  _
                    ByVal Ban As Decimal,  _
                    ByVal BtCode As Decimal,  _
                    ByVal YosiCode As Decimal,  _
                    ByVal FuriKin As Decimal,  _
                    ByVal FuriKen As Decimal,  _
                    ByVal TorikumiDay As Date,  _
                    ByVal Gengo As String,  _
                    ByVal GenYear As Decimal,  _
                    ByVal GenMonth As Decimal,  _
                    ByVal GenDay As Decimal,  _
                    ByVal GenYobi As String,  _
                    ByVal IraiDay As Date,  _
                    ByVal IGengo As String,  _
                    ByVal IGenYear As Decimal,  _
                    ByVal IGenMonth As Decimal,  _
                    ByVal IGenDay As Decimal,  _
                    ByVal IGenYobi As String,  _
                    ByVal FX_CpCode As String,  _
                    ByVal TbCode As Decimal,  _
                    ByVal BK_Name As String,  _
                    ByVal BL_Name As String,  _
                    ByVal Y_Code As Decimal,  _
                    ByVal KozaNo As Decimal,  _
                    ByVal KozaKana As String,  _
                    ByVal KozaName As String,  _
                    ByVal Fg_Saiso As Decimal) As PAIDSENDHEADRow
            ' The row is created through NewRow, so it already has this table's schema and typed
            ' class before the values are filled in.
            Dim rowPAIDSENDHEADRow As PAIDSENDHEADRow = CType(Me.NewRow,PAIDSENDHEADRow)
            ' ItemArray assigns by position, so this array must follow the table's column order
            ' exactly. For example, SndBan fills column 0, SndKaisu column 1 and Fg_Saiso column
            ' 29. Reordering either the parameters or the columns would put values into the wrong
            ' fields.
            Dim columnValuesArray() As Object = New Object() {SndBan, SndKaisu, SndDay, TuBan, Ban, BtCode, YosiCode, FuriKin, FuriKen, TorikumiDay, Gengo, GenYear, GenMonth, GenDay, GenYobi, IraiDay, IGengo, IGenYear, IGenMonth, IGenDay, IGenYobi, FX_CpCode, TbCode, BK_Name, BL_Name, Y_Code, KozaNo, KozaKana, KozaName, Fg_Saiso}
            ' Assigning the whole array at once sets every column in a single edit. Type
            ' conversion and MaxLength failures are raised here, before the row is added.
            rowPAIDSENDHEADRow.ItemArray = columnValuesArray
            ' Unique, key and null constraints are checked when the row is added, so a duplicate
            ' key throws here and the filled row stays detached.
            Me.Rows.Add(rowPAIDSENDHEADRow)
            Return rowPAIDSENDHEADRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySndBanSndKaisuTuBan(ByVal SndBan As Decimal, ByVal SndKaisu As Decimal, ByVal TuBan As Decimal) As PAIDSENDHEADRow
            ' Rows.Find compares the three values in order against the table's primary key
            ' columns, so their order must match that key's column order. If no row matches,
            ' Nothing is returned.
            Return CType(Me.Rows.Find(New Object() {SndBan, SndKaisu, TuBan}),PAIDSENDHEADRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' This lets For Each run directly over the table. Items come back typed as Object or
            ' DataRow, but at run time they are PAIDSENDHEADRow instances.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' As with the PAIDPASSWORD table, the base copy goes through CreateInstance. InitVars
            ' then points every typed field at the clone's own columns.
            Dim cln As PAIDSENDHEADDataTable = CType(MyBase.Clone,PAIDSENDHEADDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class lets the base Clone and similar paths produce a
            ' PAIDSENDHEADDataTable, so the cast in Clone succeeds.
            Return New PAIDSENDHEADDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Each lookup is by column name, in the same set of names that the column accessors
            ' expose. If a name is absent after cloning or deserialization, its field and accessor
            ' become Nothing instead of throwing here.
            Me.columnSndBan = MyBase.Columns("SndBan")
            Me.columnSndKaisu = MyBase.Columns("SndKaisu")
            Me.columnSndDay = MyBase.Columns("SndDay")
            Me.columnTuBan = MyBase.Columns("TuBan")
            Me.columnBan = MyBase.Columns("Ban")
            Me.columnBtCode = MyBase.Columns("BtCode")
            Me.columnYosiCode = MyBase.Columns("YosiCode")
            Me.columnFuriKin = MyBase.Columns("FuriKin")
            Me.columnFuriKen = MyBase.Columns("FuriKen")
            Me.columnTorikumiDay = MyBase.Columns("TorikumiDay")
            Me.columnGengo = MyBase.Columns("Gengo")
            Me.columnGenYear = MyBase.Columns("GenYear")
            Me.columnGenMonth = MyBase.Columns("GenMonth")
            Me.columnGenDay = MyBase.Columns("GenDay")
            Me.columnGenYobi = MyBase.Columns("GenYobi")
            Me.columnIraiDay = MyBase.Columns("IraiDay")
            Me.columnIGengo = MyBase.Columns("IGengo")
            Me.columnIGenYear = MyBase.Columns("IGenYear")
            Me.columnIGenMonth = MyBase.Columns("IGenMonth")
            Me.columnIGenDay = MyBase.Columns("IGenDay")
            Me.columnIGenYobi = MyBase.Columns("IGenYobi")
            Me.columnFX_CpCode = MyBase.Columns("FX_CpCode")
            Me.columnTbCode = MyBase.Columns("TbCode")
            Me.columnBK_Name = MyBase.Columns("BK_Name")
            Me.columnBL_Name = MyBase.Columns("BL_Name")
            Me.columnY_Code = MyBase.Columns("Y_Code")
            Me.columnKozaNo = MyBase.Columns("KozaNo")
            Me.columnKozaKana = MyBase.Columns("KozaKana")
            Me.columnKozaName = MyBase.Columns("KozaName")
            Me.columnFg_Saiso = MyBase.Columns("Fg_Saiso")
        End Sub
        
    End Class
    
End Class
