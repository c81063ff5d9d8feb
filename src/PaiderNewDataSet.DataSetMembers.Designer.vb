Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PaiderNewDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class PaiderNewDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablePAIDGINKO As PAIDGINKODataTable
    
    Private tablePAIDJISYA As PAIDJISYADataTable
    
    Private tablePAIDKIKAN As PAIDKIKANDataTable
    
    Private tablePAIDKOMOKU As PAIDKOMOKUDataTable
    
    Private tablePAIDKUBUN As PAIDKUBUNDataTable
    
    Private tablePAIDSITEN As PAIDSITENDataTable
    
    Private tablePAIDTRKHEAD As PAIDTRKHEADDataTable
    
    Private tablePAIDTRKMEISAI As PAIDTRKMEISAIDataTable
    
    Private tablePAIDYOKIN As PAIDYOKINDataTable
    
    Private tablePAIDYOSIHEAD As PAIDYOSIHEADDataTable
    
    Private tablePAIDYOSIMEISAI As PAIDYOSIMEISAIDataTable
    
    Private tablePAIDSENDMEISAI As PAIDSENDMEISAIDataTable
    
    Private tablePAIDMEISAI As PAIDMEISAIDataTable
    
    Private tablePAIDPASSWORD As PAIDPASSWORDDataTable
    
    Private tablePAIDSENDHEAD As PAIDSENDHEADDataTable
    
    Private tablePAIDFURI As PAIDFURIDataTable
    
    Private tablePAIDHEAD As PAIDHEADDataTable
    
    Private tablePAIDTORI As PAIDTORIDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("PAIDGINKO")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDGINKODataTable(ds.Tables("PAIDGINKO")))
            End If
            If (Not (ds.Tables("PAIDJISYA")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDJISYADataTable(ds.Tables("PAIDJISYA")))
            End If
            If (Not (ds.Tables("PAIDKIKAN")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDKIKANDataTable(ds.Tables("PAIDKIKAN")))
            End If
            If (Not (ds.Tables("PAIDKOMOKU")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDKOMOKUDataTable(ds.Tables("PAIDKOMOKU")))
            End If
            If (Not (ds.Tables("PAIDKUBUN")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDKUBUNDataTable(ds.Tables("PAIDKUBUN")))
            End If
            If (Not (ds.Tables("PAIDSITEN")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDSITENDataTable(ds.Tables("PAIDSITEN")))
            End If
            If (Not (ds.Tables("PAIDTRKHEAD")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDTRKHEADDataTable(ds.Tables("PAIDTRKHEAD")))
            End If
            If (Not (ds.Tables("PAIDTRKMEISAI")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDTRKMEISAIDataTable(ds.Tables("PAIDTRKMEISAI")))
            End If
            If (Not (ds.Tables("PAIDYOKIN")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDYOKINDataTable(ds.Tables("PAIDYOKIN")))
            End If
            If (Not (ds.Tables("PAIDYOSIHEAD")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDYOSIHEADDataTable(ds.Tables("PAIDYOSIHEAD")))
            End If
            If (Not (ds.Tables("PAIDYOSIMEISAI")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDYOSIMEISAIDataTable(ds.Tables("PAIDYOSIMEISAI")))
            End If
            If (Not (ds.Tables("PAIDSENDMEISAI")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDSENDMEISAIDataTable(ds.Tables("PAIDSENDMEISAI")))
            End If
            If (Not (ds.Tables("PAIDMEISAI")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDMEISAIDataTable(ds.Tables("PAIDMEISAI")))
            End If
            If (Not (ds.Tables("PAIDPASSWORD")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDPASSWORDDataTable(ds.Tables("PAIDPASSWORD")))
            End If
            If (Not (ds.Tables("PAIDSENDHEAD")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDSENDHEADDataTable(ds.Tables("PAIDSENDHEAD")))
            End If
            If (Not (ds.Tables("PAIDFURI")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDFURIDataTable(ds.Tables("PAIDFURI")))
            End If
            If (Not (ds.Tables("PAIDHEAD")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDHEADDataTable(ds.Tables("PAIDHEAD")))
            End If
            If (Not (ds.Tables("PAIDTORI")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDTORIDataTable(ds.Tables("PAIDTORI")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAIDGINKO() As PAIDGINKODataTable
        Get
            Return Me.tablePAIDGINKO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAIDJISYA() As PAIDJISYADataTable
        Get
            Return Me.tablePAIDJISYA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAIDKIKAN() As PAIDKIKANDataTable
        Get
            Return Me.tablePAIDKIKAN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAIDKOMOKU() As PAIDKOMOKUDataTable
        Get
            Return Me.tablePAIDKOMOKU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAIDKUBUN() As PAIDKUBUNDataTable
        Get
            Return Me.tablePAIDKUBUN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAIDSITEN() As PAIDSITENDataTable
        Get
            Return Me.tablePAIDSITEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAIDTRKHEAD() As PAIDTRKHEADDataTable
        Get
            Return Me.tablePAIDTRKHEAD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAIDTRKMEISAI() As PAIDTRKMEISAIDataTable
        Get
            Return Me.tablePAIDTRKMEISAI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAIDYOKIN() As PAIDYOKINDataTable
        Get
            Return Me.tablePAIDYOKIN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAIDYOSIHEAD() As PAIDYOSIHEADDataTable
        Get
            Return Me.tablePAIDYOSIHEAD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAIDYOSIMEISAI() As PAIDYOSIMEISAIDataTable
        Get
            Return Me.tablePAIDYOSIMEISAI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAIDSENDMEISAI() As PAIDSENDMEISAIDataTable
        Get
            Return Me.tablePAIDSENDMEISAI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAIDMEISAI() As PAIDMEISAIDataTable
        Get
            Return Me.tablePAIDMEISAI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAIDPASSWORD() As PAIDPASSWORDDataTable
        Get
            Return Me.tablePAIDPASSWORD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAIDSENDHEAD() As PAIDSENDHEADDataTable
        Get
            Return Me.tablePAIDSENDHEAD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAIDFURI() As PAIDFURIDataTable
        Get
            Return Me.tablePAIDFURI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAIDHEAD() As PAIDHEADDataTable
        Get
            Return Me.tablePAIDHEAD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PAIDTORI() As PAIDTORIDataTable
        Get
            Return Me.tablePAIDTORI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PaiderNewDataSet = CType(MyBase.Clone,PaiderNewDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("PAIDGINKO")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDGINKODataTable(ds.Tables("PAIDGINKO")))
            End If
            If (Not (ds.Tables("PAIDJISYA")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDJISYADataTable(ds.Tables("PAIDJISYA")))
            End If
            If (Not (ds.Tables("PAIDKIKAN")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDKIKANDataTable(ds.Tables("PAIDKIKAN")))
            End If
            If (Not (ds.Tables("PAIDKOMOKU")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDKOMOKUDataTable(ds.Tables("PAIDKOMOKU")))
            End If
            If (Not (ds.Tables("PAIDKUBUN")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDKUBUNDataTable(ds.Tables("PAIDKUBUN")))
            End If
            If (Not (ds.Tables("PAIDSITEN")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDSITENDataTable(ds.Tables("PAIDSITEN")))
            End If
            If (Not (ds.Tables("PAIDTRKHEAD")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDTRKHEADDataTable(ds.Tables("PAIDTRKHEAD")))
            End If
            If (Not (ds.Tables("PAIDTRKMEISAI")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDTRKMEISAIDataTable(ds.Tables("PAIDTRKMEISAI")))
            End If
            If (Not (ds.Tables("PAIDYOKIN")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDYOKINDataTable(ds.Tables("PAIDYOKIN")))
            End If
            If (Not (ds.Tables("PAIDYOSIHEAD")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDYOSIHEADDataTable(ds.Tables("PAIDYOSIHEAD")))
            End If
            If (Not (ds.Tables("PAIDYOSIMEISAI")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDYOSIMEISAIDataTable(ds.Tables("PAIDYOSIMEISAI")))
            End If
            If (Not (ds.Tables("PAIDSENDMEISAI")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDSENDMEISAIDataTable(ds.Tables("PAIDSENDMEISAI")))
            End If
            If (Not (ds.Tables("PAIDMEISAI")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDMEISAIDataTable(ds.Tables("PAIDMEISAI")))
            End If
            If (Not (ds.Tables("PAIDPASSWORD")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDPASSWORDDataTable(ds.Tables("PAIDPASSWORD")))
            End If
            If (Not (ds.Tables("PAIDSENDHEAD")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDSENDHEADDataTable(ds.Tables("PAIDSENDHEAD")))
            End If
            If (Not (ds.Tables("PAIDFURI")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDFURIDataTable(ds.Tables("PAIDFURI")))
            End If
            If (Not (ds.Tables("PAIDHEAD")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDHEADDataTable(ds.Tables("PAIDHEAD")))
            End If
            If (Not (ds.Tables("PAIDTORI")) Is Nothing) Then
                MyBase.Tables.Add(New PAIDTORIDataTable(ds.Tables("PAIDTORI")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePAIDGINKO = CType(MyBase.Tables("PAIDGINKO"),PAIDGINKODataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAIDGINKO) Is Nothing) Then
                Me.tablePAIDGINKO.InitVars
            End If
        End If
        Me.tablePAIDJISYA = CType(MyBase.Tables("PAIDJISYA"),PAIDJISYADataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAIDJISYA) Is Nothing) Then
                Me.tablePAIDJISYA.InitVars
            End If
        End If
        Me.tablePAIDKIKAN = CType(MyBase.Tables("PAIDKIKAN"),PAIDKIKANDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAIDKIKAN) Is Nothing) Then
                Me.tablePAIDKIKAN.InitVars
            End If
        End If
        Me.tablePAIDKOMOKU = CType(MyBase.Tables("PAIDKOMOKU"),PAIDKOMOKUDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAIDKOMOKU) Is Nothing) Then
                Me.tablePAIDKOMOKU.InitVars
            End If
        End If
        Me.tablePAIDKUBUN = CType(MyBase.Tables("PAIDKUBUN"),PAIDKUBUNDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAIDKUBUN) Is Nothing) Then
                Me.tablePAIDKUBUN.InitVars
            End If
        End If
        Me.tablePAIDSITEN = CType(MyBase.Tables("PAIDSITEN"),PAIDSITENDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAIDSITEN) Is Nothing) Then
                Me.tablePAIDSITEN.InitVars
            End If
        End If
        Me.tablePAIDTRKHEAD = CType(MyBase.Tables("PAIDTRKHEAD"),PAIDTRKHEADDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAIDTRKHEAD) Is Nothing) Then
                Me.tablePAIDTRKHEAD.InitVars
            End If
        End If
        Me.tablePAIDTRKMEISAI = CType(MyBase.Tables("PAIDTRKMEISAI"),PAIDTRKMEISAIDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAIDTRKMEISAI) Is Nothing) Then
                Me.tablePAIDTRKMEISAI.InitVars
            End If
        End If
        Me.tablePAIDYOKIN = CType(MyBase.Tables("PAIDYOKIN"),PAIDYOKINDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAIDYOKIN) Is Nothing) Then
                Me.tablePAIDYOKIN.InitVars
            End If
        End If
        Me.tablePAIDYOSIHEAD = CType(MyBase.Tables("PAIDYOSIHEAD"),PAIDYOSIHEADDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAIDYOSIHEAD) Is Nothing) Then
                Me.tablePAIDYOSIHEAD.InitVars
            End If
        End If
        Me.tablePAIDYOSIMEISAI = CType(MyBase.Tables("PAIDYOSIMEISAI"),PAIDYOSIMEISAIDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAIDYOSIMEISAI) Is Nothing) Then
                Me.tablePAIDYOSIMEISAI.InitVars
            End If
        End If
        Me.tablePAIDSENDMEISAI = CType(MyBase.Tables("PAIDSENDMEISAI"),PAIDSENDMEISAIDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAIDSENDMEISAI) Is Nothing) Then
                Me.tablePAIDSENDMEISAI.InitVars
            End If
        End If
        Me.tablePAIDMEISAI = CType(MyBase.Tables("PAIDMEISAI"),PAIDMEISAIDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAIDMEISAI) Is Nothing) Then
                Me.tablePAIDMEISAI.InitVars
            End If
        End If
        Me.tablePAIDPASSWORD = CType(MyBase.Tables("PAIDPASSWORD"),PAIDPASSWORDDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAIDPASSWORD) Is Nothing) Then
                Me.tablePAIDPASSWORD.InitVars
            End If
        End If
        Me.tablePAIDSENDHEAD = CType(MyBase.Tables("PAIDSENDHEAD"),PAIDSENDHEADDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAIDSENDHEAD) Is Nothing) Then
                Me.tablePAIDSENDHEAD.InitVars
            End If
        End If
        Me.tablePAIDFURI = CType(MyBase.Tables("PAIDFURI"),PAIDFURIDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAIDFURI) Is Nothing) Then
                Me.tablePAIDFURI.InitVars
            End If
        End If
        Me.tablePAIDHEAD = CType(MyBase.Tables("PAIDHEAD"),PAIDHEADDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAIDHEAD) Is Nothing) Then
                Me.tablePAIDHEAD.InitVars
            End If
        End If
        Me.tablePAIDTORI = CType(MyBase.Tables("PAIDTORI"),PAIDTORIDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAIDTORI) Is Nothing) Then
                Me.tablePAIDTORI.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "PaiderNewDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PaiderNewDataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePAIDGINKO = New PAIDGINKODataTable
        MyBase.Tables.Add(Me.tablePAIDGINKO)
        Me.tablePAIDJISYA = New PAIDJISYADataTable
        MyBase.Tables.Add(Me.tablePAIDJISYA)
        Me.tablePAIDKIKAN = New PAIDKIKANDataTable
        MyBase.Tables.Add(Me.tablePAIDKIKAN)
        Me.tablePAIDKOMOKU = New PAIDKOMOKUDataTable
        MyBase.Tables.Add(Me.tablePAIDKOMOKU)
        Me.tablePAIDKUBUN = New PAIDKUBUNDataTable
        MyBase.Tables.Add(Me.tablePAIDKUBUN)
        Me.tablePAIDSITEN = New PAIDSITENDataTable
        MyBase.Tables.Add(Me.tablePAIDSITEN)
        Me.tablePAIDTRKHEAD = New PAIDTRKHEADDataTable
        MyBase.Tables.Add(Me.tablePAIDTRKHEAD)
        Me.tablePAIDTRKMEISAI = New PAIDTRKMEISAIDataTable
        MyBase.Tables.Add(Me.tablePAIDTRKMEISAI)
        Me.tablePAIDYOKIN = New PAIDYOKINDataTable
        MyBase.Tables.Add(Me.tablePAIDYOKIN)
        Me.tablePAIDYOSIHEAD = New PAIDYOSIHEADDataTable
        MyBase.Tables.Add(Me.tablePAIDYOSIHEAD)
        Me.tablePAIDYOSIMEISAI = New PAIDYOSIMEISAIDataTable
        MyBase.Tables.Add(Me.tablePAIDYOSIMEISAI)
        Me.tablePAIDSENDMEISAI = New PAIDSENDMEISAIDataTable
        MyBase.Tables.Add(Me.tablePAIDSENDMEISAI)
        Me.tablePAIDMEISAI = New PAIDMEISAIDataTable
        MyBase.Tables.Add(Me.tablePAIDMEISAI)
        Me.tablePAIDPASSWORD = New PAIDPASSWORDDataTable
        MyBase.Tables.Add(Me.tablePAIDPASSWORD)
        Me.tablePAIDSENDHEAD = New PAIDSENDHEADDataTable
        MyBase.Tables.Add(Me.tablePAIDSENDHEAD)
        Me.tablePAIDFURI = New PAIDFURIDataTable
        MyBase.Tables.Add(Me.tablePAIDFURI)
        Me.tablePAIDHEAD = New PAIDHEADDataTable
        MyBase.Tables.Add(Me.tablePAIDHEAD)
        Me.tablePAIDTORI = New PAIDTORIDataTable
        MyBase.Tables.Add(Me.tablePAIDTORI)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePAIDGINKO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePAIDJISYA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePAIDKIKAN() As Boolean
        Return false
    End Function
    
End Class
