'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ds"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ds
    Inherits Global.System.Data.DataSet
    
    Private tableIdBH As IdBHDataTable
    
    Private tableRTOT As RTOTDataTable
    
    Private tablePARAM As PARAMDataTable
    
    Private tableVSL As VSLDataTable
    
    Private tableDATOS As DATOSDataTable
    
    Private tablenodosTreeListAnalisis As nodosTreeListAnalisisDataTable
    
    Private tableIdBHid As IdBHidDataTable
    
    Private tableSINI As SINIDataTable
    
    Private tablePERIODO As PERIODODataTable
    
    Private tableRUTINAS As RUTINASDataTable
    
    Private tableRTOT_REP As RTOT_REPDataTable
    
    Private tableIdBhR21 As IdBhR21DataTable
    
    Private tableRTOTR21 As RTOTR21DataTable
    
    Private tableRTOTAX As RTOTAXDataTable
    
    Private relationRUTINAS_DATOS As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("IdBH")) Is Nothing) Then
                MyBase.Tables.Add(New IdBHDataTable(ds.Tables("IdBH")))
            End If
            If (Not (ds.Tables("RTOT")) Is Nothing) Then
                MyBase.Tables.Add(New RTOTDataTable(ds.Tables("RTOT")))
            End If
            If (Not (ds.Tables("PARAM")) Is Nothing) Then
                MyBase.Tables.Add(New PARAMDataTable(ds.Tables("PARAM")))
            End If
            If (Not (ds.Tables("VSL")) Is Nothing) Then
                MyBase.Tables.Add(New VSLDataTable(ds.Tables("VSL")))
            End If
            If (Not (ds.Tables("DATOS")) Is Nothing) Then
                MyBase.Tables.Add(New DATOSDataTable(ds.Tables("DATOS")))
            End If
            If (Not (ds.Tables("nodosTreeListAnalisis")) Is Nothing) Then
                MyBase.Tables.Add(New nodosTreeListAnalisisDataTable(ds.Tables("nodosTreeListAnalisis")))
            End If
            If (Not (ds.Tables("IdBHid")) Is Nothing) Then
                MyBase.Tables.Add(New IdBHidDataTable(ds.Tables("IdBHid")))
            End If
            If (Not (ds.Tables("SINI")) Is Nothing) Then
                MyBase.Tables.Add(New SINIDataTable(ds.Tables("SINI")))
            End If
            If (Not (ds.Tables("PERIODO")) Is Nothing) Then
                MyBase.Tables.Add(New PERIODODataTable(ds.Tables("PERIODO")))
            End If
            If (Not (ds.Tables("RUTINAS")) Is Nothing) Then
                MyBase.Tables.Add(New RUTINASDataTable(ds.Tables("RUTINAS")))
            End If
            If (Not (ds.Tables("RTOT_REP")) Is Nothing) Then
                MyBase.Tables.Add(New RTOT_REPDataTable(ds.Tables("RTOT_REP")))
            End If
            If (Not (ds.Tables("IdBhR21")) Is Nothing) Then
                MyBase.Tables.Add(New IdBhR21DataTable(ds.Tables("IdBhR21")))
            End If
            If (Not (ds.Tables("RTOTR21")) Is Nothing) Then
                MyBase.Tables.Add(New RTOTR21DataTable(ds.Tables("RTOTR21")))
            End If
            If (Not (ds.Tables("RTOTAX")) Is Nothing) Then
                MyBase.Tables.Add(New RTOTAXDataTable(ds.Tables("RTOTAX")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IdBH() As IdBHDataTable
        Get
            Return Me.tableIdBH
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RTOT() As RTOTDataTable
        Get
            Return Me.tableRTOT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PARAM() As PARAMDataTable
        Get
            Return Me.tablePARAM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VSL() As VSLDataTable
        Get
            Return Me.tableVSL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DATOS() As DATOSDataTable
        Get
            Return Me.tableDATOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property nodosTreeListAnalisis() As nodosTreeListAnalisisDataTable
        Get
            Return Me.tablenodosTreeListAnalisis
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IdBHid() As IdBHidDataTable
        Get
            Return Me.tableIdBHid
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SINI() As SINIDataTable
        Get
            Return Me.tableSINI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PERIODO() As PERIODODataTable
        Get
            Return Me.tablePERIODO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RUTINAS() As RUTINASDataTable
        Get
            Return Me.tableRUTINAS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RTOT_REP() As RTOT_REPDataTable
        Get
            Return Me.tableRTOT_REP
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IdBhR21() As IdBhR21DataTable
        Get
            Return Me.tableIdBhR21
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RTOTR21() As RTOTR21DataTable
        Get
            Return Me.tableRTOTR21
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RTOTAX() As RTOTAXDataTable
        Get
            Return Me.tableRTOTAX
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds = CType(MyBase.Clone,ds)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("IdBH")) Is Nothing) Then
                MyBase.Tables.Add(New IdBHDataTable(ds.Tables("IdBH")))
            End If
            If (Not (ds.Tables("RTOT")) Is Nothing) Then
                MyBase.Tables.Add(New RTOTDataTable(ds.Tables("RTOT")))
            End If
            If (Not (ds.Tables("PARAM")) Is Nothing) Then
                MyBase.Tables.Add(New PARAMDataTable(ds.Tables("PARAM")))
            End If
            If (Not (ds.Tables("VSL")) Is Nothing) Then
                MyBase.Tables.Add(New VSLDataTable(ds.Tables("VSL")))
            End If
            If (Not (ds.Tables("DATOS")) Is Nothing) Then
                MyBase.Tables.Add(New DATOSDataTable(ds.Tables("DATOS")))
            End If
            If (Not (ds.Tables("nodosTreeListAnalisis")) Is Nothing) Then
                MyBase.Tables.Add(New nodosTreeListAnalisisDataTable(ds.Tables("nodosTreeListAnalisis")))
            End If
            If (Not (ds.Tables("IdBHid")) Is Nothing) Then
                MyBase.Tables.Add(New IdBHidDataTable(ds.Tables("IdBHid")))
            End If
            If (Not (ds.Tables("SINI")) Is Nothing) Then
                MyBase.Tables.Add(New SINIDataTable(ds.Tables("SINI")))
            End If
            If (Not (ds.Tables("PERIODO")) Is Nothing) Then
                MyBase.Tables.Add(New PERIODODataTable(ds.Tables("PERIODO")))
            End If
            If (Not (ds.Tables("RUTINAS")) Is Nothing) Then
                MyBase.Tables.Add(New RUTINASDataTable(ds.Tables("RUTINAS")))
            End If
            If (Not (ds.Tables("RTOT_REP")) Is Nothing) Then
                MyBase.Tables.Add(New RTOT_REPDataTable(ds.Tables("RTOT_REP")))
            End If
            If (Not (ds.Tables("IdBhR21")) Is Nothing) Then
                MyBase.Tables.Add(New IdBhR21DataTable(ds.Tables("IdBhR21")))
            End If
            If (Not (ds.Tables("RTOTR21")) Is Nothing) Then
                MyBase.Tables.Add(New RTOTR21DataTable(ds.Tables("RTOTR21")))
            End If
            If (Not (ds.Tables("RTOTAX")) Is Nothing) Then
                MyBase.Tables.Add(New RTOTAXDataTable(ds.Tables("RTOTAX")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableIdBH = CType(MyBase.Tables("IdBH"),IdBHDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIdBH) Is Nothing) Then
                Me.tableIdBH.InitVars
            End If
        End If
        Me.tableRTOT = CType(MyBase.Tables("RTOT"),RTOTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRTOT) Is Nothing) Then
                Me.tableRTOT.InitVars
            End If
        End If
        Me.tablePARAM = CType(MyBase.Tables("PARAM"),PARAMDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePARAM) Is Nothing) Then
                Me.tablePARAM.InitVars
            End If
        End If
        Me.tableVSL = CType(MyBase.Tables("VSL"),VSLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVSL) Is Nothing) Then
                Me.tableVSL.InitVars
            End If
        End If
        Me.tableDATOS = CType(MyBase.Tables("DATOS"),DATOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDATOS) Is Nothing) Then
                Me.tableDATOS.InitVars
            End If
        End If
        Me.tablenodosTreeListAnalisis = CType(MyBase.Tables("nodosTreeListAnalisis"),nodosTreeListAnalisisDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenodosTreeListAnalisis) Is Nothing) Then
                Me.tablenodosTreeListAnalisis.InitVars
            End If
        End If
        Me.tableIdBHid = CType(MyBase.Tables("IdBHid"),IdBHidDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIdBHid) Is Nothing) Then
                Me.tableIdBHid.InitVars
            End If
        End If
        Me.tableSINI = CType(MyBase.Tables("SINI"),SINIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSINI) Is Nothing) Then
                Me.tableSINI.InitVars
            End If
        End If
        Me.tablePERIODO = CType(MyBase.Tables("PERIODO"),PERIODODataTable)
        If (initTable = true) Then
            If (Not (Me.tablePERIODO) Is Nothing) Then
                Me.tablePERIODO.InitVars
            End If
        End If
        Me.tableRUTINAS = CType(MyBase.Tables("RUTINAS"),RUTINASDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRUTINAS) Is Nothing) Then
                Me.tableRUTINAS.InitVars
            End If
        End If
        Me.tableRTOT_REP = CType(MyBase.Tables("RTOT_REP"),RTOT_REPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRTOT_REP) Is Nothing) Then
                Me.tableRTOT_REP.InitVars
            End If
        End If
        Me.tableIdBhR21 = CType(MyBase.Tables("IdBhR21"),IdBhR21DataTable)
        If (initTable = true) Then
            If (Not (Me.tableIdBhR21) Is Nothing) Then
                Me.tableIdBhR21.InitVars
            End If
        End If
        Me.tableRTOTR21 = CType(MyBase.Tables("RTOTR21"),RTOTR21DataTable)
        If (initTable = true) Then
            If (Not (Me.tableRTOTR21) Is Nothing) Then
                Me.tableRTOTR21.InitVars
            End If
        End If
        Me.tableRTOTAX = CType(MyBase.Tables("RTOTAX"),RTOTAXDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRTOTAX) Is Nothing) Then
                Me.tableRTOTAX.InitVars
            End If
        End If
        Me.relationRUTINAS_DATOS = Me.Relations("RUTINAS_DATOS")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ds"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ds.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableIdBH = New IdBHDataTable()
        MyBase.Tables.Add(Me.tableIdBH)
        Me.tableRTOT = New RTOTDataTable()
        MyBase.Tables.Add(Me.tableRTOT)
        Me.tablePARAM = New PARAMDataTable()
        MyBase.Tables.Add(Me.tablePARAM)
        Me.tableVSL = New VSLDataTable()
        MyBase.Tables.Add(Me.tableVSL)
        Me.tableDATOS = New DATOSDataTable()
        MyBase.Tables.Add(Me.tableDATOS)
        Me.tablenodosTreeListAnalisis = New nodosTreeListAnalisisDataTable()
        MyBase.Tables.Add(Me.tablenodosTreeListAnalisis)
        Me.tableIdBHid = New IdBHidDataTable()
        MyBase.Tables.Add(Me.tableIdBHid)
        Me.tableSINI = New SINIDataTable()
        MyBase.Tables.Add(Me.tableSINI)
        Me.tablePERIODO = New PERIODODataTable()
        MyBase.Tables.Add(Me.tablePERIODO)
        Me.tableRUTINAS = New RUTINASDataTable()
        MyBase.Tables.Add(Me.tableRUTINAS)
        Me.tableRTOT_REP = New RTOT_REPDataTable()
        MyBase.Tables.Add(Me.tableRTOT_REP)
        Me.tableIdBhR21 = New IdBhR21DataTable()
        MyBase.Tables.Add(Me.tableIdBhR21)
        Me.tableRTOTR21 = New RTOTR21DataTable()
        MyBase.Tables.Add(Me.tableRTOTR21)
        Me.tableRTOTAX = New RTOTAXDataTable()
        MyBase.Tables.Add(Me.tableRTOTAX)
        Me.relationRUTINAS_DATOS = New Global.System.Data.DataRelation("RUTINAS_DATOS", New Global.System.Data.DataColumn() {Me.tableRUTINAS.nombreColumn}, New Global.System.Data.DataColumn() {Me.tableDATOS.nombreColumn}, false)
        Me.Relations.Add(Me.relationRUTINAS_DATOS)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeIdBH() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRTOT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePARAM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVSL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDATOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializenodosTreeListAnalisis() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeIdBHid() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSINI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePERIODO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRUTINAS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRTOT_REP() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeIdBhR21() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRTOTR21() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRTOTAX() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub IdBHRowChangeEventHandler(ByVal sender As Object, ByVal e As IdBHRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RTOTRowChangeEventHandler(ByVal sender As Object, ByVal e As RTOTRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PARAMRowChangeEventHandler(ByVal sender As Object, ByVal e As PARAMRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VSLRowChangeEventHandler(ByVal sender As Object, ByVal e As VSLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DATOSRowChangeEventHandler(ByVal sender As Object, ByVal e As DATOSRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub nodosTreeListAnalisisRowChangeEventHandler(ByVal sender As Object, ByVal e As nodosTreeListAnalisisRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub IdBHidRowChangeEventHandler(ByVal sender As Object, ByVal e As IdBHidRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SINIRowChangeEventHandler(ByVal sender As Object, ByVal e As SINIRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PERIODORowChangeEventHandler(ByVal sender As Object, ByVal e As PERIODORowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RTOT_REPRowChangeEventHandler(ByVal sender As Object, ByVal e As RTOT_REPRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub IdBhR21RowChangeEventHandler(ByVal sender As Object, ByVal e As IdBhR21RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RTOTR21RowChangeEventHandler(ByVal sender As Object, ByVal e As RTOTR21RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RTOTAXRowChangeEventHandler(ByVal sender As Object, ByVal e As RTOTAXRowChangeEvent)
    
End Class
