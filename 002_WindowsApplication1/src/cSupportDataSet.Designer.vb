'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("cSupportDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class cSupportDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableASSET As ASSETDataTable
    
    Private tableASSET_CUSTOM_FIELDS As ASSET_CUSTOM_FIELDSDataTable
    
    Private tableASSET_GROUPS As ASSET_GROUPSDataTable
    
    Private tableASSET_OWNERS As ASSET_OWNERSDataTable
    
    Private relationFK_ASSET_CUSTOM_FIELDS_ASSET As Global.System.Data.DataRelation
    
    Private relationFK_ASSET_GROUPS_ASSET As Global.System.Data.DataRelation
    
    Private relationFK_ASSET_OWNERS_ASSET As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ASSET")) Is Nothing) Then
                MyBase.Tables.Add(New ASSETDataTable(ds.Tables("ASSET")))
            End If
            If (Not (ds.Tables("ASSET_CUSTOM_FIELDS")) Is Nothing) Then
                MyBase.Tables.Add(New ASSET_CUSTOM_FIELDSDataTable(ds.Tables("ASSET_CUSTOM_FIELDS")))
            End If
            If (Not (ds.Tables("ASSET_GROUPS")) Is Nothing) Then
                MyBase.Tables.Add(New ASSET_GROUPSDataTable(ds.Tables("ASSET_GROUPS")))
            End If
            If (Not (ds.Tables("ASSET_OWNERS")) Is Nothing) Then
                MyBase.Tables.Add(New ASSET_OWNERSDataTable(ds.Tables("ASSET_OWNERS")))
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
    Public ReadOnly Property ASSET() As ASSETDataTable
        Get
            Return Me.tableASSET
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ASSET_CUSTOM_FIELDS() As ASSET_CUSTOM_FIELDSDataTable
        Get
            Return Me.tableASSET_CUSTOM_FIELDS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ASSET_GROUPS() As ASSET_GROUPSDataTable
        Get
            Return Me.tableASSET_GROUPS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ASSET_OWNERS() As ASSET_OWNERSDataTable
        Get
            Return Me.tableASSET_OWNERS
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
        Dim cln As cSupportDataSet = CType(MyBase.Clone,cSupportDataSet)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("ASSET")) Is Nothing) Then
                MyBase.Tables.Add(New ASSETDataTable(ds.Tables("ASSET")))
            End If
            If (Not (ds.Tables("ASSET_CUSTOM_FIELDS")) Is Nothing) Then
                MyBase.Tables.Add(New ASSET_CUSTOM_FIELDSDataTable(ds.Tables("ASSET_CUSTOM_FIELDS")))
            End If
            If (Not (ds.Tables("ASSET_GROUPS")) Is Nothing) Then
                MyBase.Tables.Add(New ASSET_GROUPSDataTable(ds.Tables("ASSET_GROUPS")))
            End If
            If (Not (ds.Tables("ASSET_OWNERS")) Is Nothing) Then
                MyBase.Tables.Add(New ASSET_OWNERSDataTable(ds.Tables("ASSET_OWNERS")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tableASSET = CType(MyBase.Tables("ASSET"),ASSETDataTable)
        If (initTable = true) Then
            If (Not (Me.tableASSET) Is Nothing) Then
                Me.tableASSET.InitVars
            End If
        End If
        Me.tableASSET_CUSTOM_FIELDS = CType(MyBase.Tables("ASSET_CUSTOM_FIELDS"),ASSET_CUSTOM_FIELDSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableASSET_CUSTOM_FIELDS) Is Nothing) Then
                Me.tableASSET_CUSTOM_FIELDS.InitVars
            End If
        End If
        Me.tableASSET_GROUPS = CType(MyBase.Tables("ASSET_GROUPS"),ASSET_GROUPSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableASSET_GROUPS) Is Nothing) Then
                Me.tableASSET_GROUPS.InitVars
            End If
        End If
        Me.tableASSET_OWNERS = CType(MyBase.Tables("ASSET_OWNERS"),ASSET_OWNERSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableASSET_OWNERS) Is Nothing) Then
                Me.tableASSET_OWNERS.InitVars
            End If
        End If
        Me.relationFK_ASSET_CUSTOM_FIELDS_ASSET = Me.Relations("FK_ASSET_CUSTOM_FIELDS_ASSET")
        Me.relationFK_ASSET_GROUPS_ASSET = Me.Relations("FK_ASSET_GROUPS_ASSET")
        Me.relationFK_ASSET_OWNERS_ASSET = Me.Relations("FK_ASSET_OWNERS_ASSET")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "cSupportDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/cSupportDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableASSET = New ASSETDataTable()
        MyBase.Tables.Add(Me.tableASSET)
        Me.tableASSET_CUSTOM_FIELDS = New ASSET_CUSTOM_FIELDSDataTable()
        MyBase.Tables.Add(Me.tableASSET_CUSTOM_FIELDS)
        Me.tableASSET_GROUPS = New ASSET_GROUPSDataTable()
        MyBase.Tables.Add(Me.tableASSET_GROUPS)
        Me.tableASSET_OWNERS = New ASSET_OWNERSDataTable()
        MyBase.Tables.Add(Me.tableASSET_OWNERS)
        Me.relationFK_ASSET_CUSTOM_FIELDS_ASSET = New Global.System.Data.DataRelation("FK_ASSET_CUSTOM_FIELDS_ASSET", New Global.System.Data.DataColumn() {Me.tableASSET.IDColumn}, New Global.System.Data.DataColumn() {Me.tableASSET_CUSTOM_FIELDS.ID_ASSETColumn}, false)
        Me.Relations.Add(Me.relationFK_ASSET_CUSTOM_FIELDS_ASSET)
        Me.relationFK_ASSET_GROUPS_ASSET = New Global.System.Data.DataRelation("FK_ASSET_GROUPS_ASSET", New Global.System.Data.DataColumn() {Me.tableASSET.IDColumn}, New Global.System.Data.DataColumn() {Me.tableASSET_GROUPS.ID_MEMBERColumn}, false)
        Me.Relations.Add(Me.relationFK_ASSET_GROUPS_ASSET)
        Me.relationFK_ASSET_OWNERS_ASSET = New Global.System.Data.DataRelation("FK_ASSET_OWNERS_ASSET", New Global.System.Data.DataColumn() {Me.tableASSET.IDColumn}, New Global.System.Data.DataColumn() {Me.tableASSET_OWNERS.ID_ASSETColumn}, false)
        Me.Relations.Add(Me.relationFK_ASSET_OWNERS_ASSET)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeASSET() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeASSET_CUSTOM_FIELDS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeASSET_GROUPS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeASSET_OWNERS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As cSupportDataSet = New cSupportDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    Public Delegate Sub ASSETRowChangeEventHandler(ByVal sender As Object, ByVal e As ASSETRowChangeEvent)
    
    Public Delegate Sub ASSET_CUSTOM_FIELDSRowChangeEventHandler(ByVal sender As Object, ByVal e As ASSET_CUSTOM_FIELDSRowChangeEvent)
    
    Public Delegate Sub ASSET_GROUPSRowChangeEventHandler(ByVal sender As Object, ByVal e As ASSET_GROUPSRowChangeEvent)
    
    Public Delegate Sub ASSET_OWNERSRowChangeEventHandler(ByVal sender As Object, ByVal e As ASSET_OWNERSRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ASSETDataTable
        Inherits Global.System.Data.TypedTableBase(Of ASSETRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnGUID As Global.System.Data.DataColumn
        
        Private columnID_TYPE As Global.System.Data.DataColumn
        
        Private columnID_INVENTORY_ASSET As Global.System.Data.DataColumn
        
        Private columnMFG As Global.System.Data.DataColumn
        
        Private columnMODEL As Global.System.Data.DataColumn
        
        Private columnLOCATION As Global.System.Data.DataColumn
        
        Private columnTAG_NUMBER As Global.System.Data.DataColumn
        
        Private columnSERIAL_NUMBER As Global.System.Data.DataColumn
        
        Private columnDT_PURCHASE As Global.System.Data.DataColumn
        
        Private columnDT_WAR_END As Global.System.Data.DataColumn
        
        Private columnDT_MAINT_END As Global.System.Data.DataColumn
        
        Private columnCOMMENTS As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnPENDING_DELETION As Global.System.Data.DataColumn
        
        Private columnSYNC_KEY As Global.System.Data.DataColumn
        
        Private columnID_ASSET_RDB_INTEGRATION_DEFINITION As Global.System.Data.DataColumn
        
        Private columnSOURCE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ASSET"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_INVENTORY_ASSETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_INVENTORY_ASSET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MFGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMFG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MODELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMODEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LOCATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLOCATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAG_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAG_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SERIAL_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERIAL_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DT_PURCHASEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDT_PURCHASE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DT_WAR_ENDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDT_WAR_END
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DT_MAINT_ENDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDT_MAINT_END
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COMMENTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PENDING_DELETIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPENDING_DELETION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SYNC_KEYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSYNC_KEY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_ASSET_RDB_INTEGRATION_DEFINITIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_ASSET_RDB_INTEGRATION_DEFINITION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SOURCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSOURCE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ASSETRow
            Get
                Return CType(Me.Rows(index),ASSETRow)
            End Get
        End Property
        
        Public Event ASSETRowChanging As ASSETRowChangeEventHandler
        
        Public Event ASSETRowChanged As ASSETRowChangeEventHandler
        
        Public Event ASSETRowDeleting As ASSETRowChangeEventHandler
        
        Public Event ASSETRowDeleted As ASSETRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddASSETRow(ByVal row As ASSETRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddASSETRow( _
                    ByVal GUID As System.Guid,  _
                    ByVal ID_TYPE As Integer,  _
                    ByVal ID_INVENTORY_ASSET As Integer,  _
                    ByVal MFG As String,  _
                    ByVal MODEL As String,  _
                    ByVal LOCATION As String,  _
                    ByVal TAG_NUMBER As String,  _
                    ByVal SERIAL_NUMBER As String,  _
                    ByVal DT_PURCHASE As Date,  _
                    ByVal DT_WAR_END As Date,  _
                    ByVal DT_MAINT_END As Date,  _
                    ByVal COMMENTS As String,  _
                    ByVal NAME As String,  _
                    ByVal PENDING_DELETION As Boolean,  _
                    ByVal SYNC_KEY As String,  _
                    ByVal ID_ASSET_RDB_INTEGRATION_DEFINITION As Integer,  _
                    ByVal SOURCE As Integer) As ASSETRow
            Dim rowASSETRow As ASSETRow = CType(Me.NewRow,ASSETRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, GUID, ID_TYPE, ID_INVENTORY_ASSET, MFG, MODEL, LOCATION, TAG_NUMBER, SERIAL_NUMBER, DT_PURCHASE, DT_WAR_END, DT_MAINT_END, COMMENTS, NAME, PENDING_DELETION, SYNC_KEY, ID_ASSET_RDB_INTEGRATION_DEFINITION, SOURCE}
            rowASSETRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowASSETRow)
            Return rowASSETRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As ASSETRow
            Return CType(Me.Rows.Find(New Object() {ID}),ASSETRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ASSETDataTable = CType(MyBase.Clone,ASSETDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ASSETDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnGUID = MyBase.Columns("GUID")
            Me.columnID_TYPE = MyBase.Columns("ID_TYPE")
            Me.columnID_INVENTORY_ASSET = MyBase.Columns("ID_INVENTORY_ASSET")
            Me.columnMFG = MyBase.Columns("MFG")
            Me.columnMODEL = MyBase.Columns("MODEL")
            Me.columnLOCATION = MyBase.Columns("LOCATION")
            Me.columnTAG_NUMBER = MyBase.Columns("TAG_NUMBER")
            Me.columnSERIAL_NUMBER = MyBase.Columns("SERIAL_NUMBER")
            Me.columnDT_PURCHASE = MyBase.Columns("DT_PURCHASE")
            Me.columnDT_WAR_END = MyBase.Columns("DT_WAR_END")
            Me.columnDT_MAINT_END = MyBase.Columns("DT_MAINT_END")
            Me.columnCOMMENTS = MyBase.Columns("COMMENTS")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnPENDING_DELETION = MyBase.Columns("PENDING_DELETION")
            Me.columnSYNC_KEY = MyBase.Columns("SYNC_KEY")
            Me.columnID_ASSET_RDB_INTEGRATION_DEFINITION = MyBase.Columns("ID_ASSET_RDB_INTEGRATION_DEFINITION")
            Me.columnSOURCE = MyBase.Columns("SOURCE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnGUID = New Global.System.Data.DataColumn("GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGUID)
            Me.columnID_TYPE = New Global.System.Data.DataColumn("ID_TYPE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_TYPE)
            Me.columnID_INVENTORY_ASSET = New Global.System.Data.DataColumn("ID_INVENTORY_ASSET", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_INVENTORY_ASSET)
            Me.columnMFG = New Global.System.Data.DataColumn("MFG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMFG)
            Me.columnMODEL = New Global.System.Data.DataColumn("MODEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMODEL)
            Me.columnLOCATION = New Global.System.Data.DataColumn("LOCATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOCATION)
            Me.columnTAG_NUMBER = New Global.System.Data.DataColumn("TAG_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAG_NUMBER)
            Me.columnSERIAL_NUMBER = New Global.System.Data.DataColumn("SERIAL_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSERIAL_NUMBER)
            Me.columnDT_PURCHASE = New Global.System.Data.DataColumn("DT_PURCHASE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDT_PURCHASE)
            Me.columnDT_WAR_END = New Global.System.Data.DataColumn("DT_WAR_END", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDT_WAR_END)
            Me.columnDT_MAINT_END = New Global.System.Data.DataColumn("DT_MAINT_END", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDT_MAINT_END)
            Me.columnCOMMENTS = New Global.System.Data.DataColumn("COMMENTS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENTS)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnPENDING_DELETION = New Global.System.Data.DataColumn("PENDING_DELETION", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPENDING_DELETION)
            Me.columnSYNC_KEY = New Global.System.Data.DataColumn("SYNC_KEY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYNC_KEY)
            Me.columnID_ASSET_RDB_INTEGRATION_DEFINITION = New Global.System.Data.DataColumn("ID_ASSET_RDB_INTEGRATION_DEFINITION", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_ASSET_RDB_INTEGRATION_DEFINITION)
            Me.columnSOURCE = New Global.System.Data.DataColumn("SOURCE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSOURCE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnID_TYPE.AllowDBNull = false
            Me.columnMFG.MaxLength = 50
            Me.columnMODEL.MaxLength = 50
            Me.columnLOCATION.MaxLength = 50
            Me.columnTAG_NUMBER.AllowDBNull = false
            Me.columnTAG_NUMBER.MaxLength = 50
            Me.columnSERIAL_NUMBER.MaxLength = 50
            Me.columnCOMMENTS.MaxLength = 2147483647
            Me.columnNAME.MaxLength = 50
            Me.columnPENDING_DELETION.AllowDBNull = false
            Me.columnSYNC_KEY.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewASSETRow() As ASSETRow
            Return CType(Me.NewRow,ASSETRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ASSETRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ASSETRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ASSETRowChanged(Me, New ASSETRowChangeEvent(CType(e.Row,ASSETRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ASSETRowChanging(Me, New ASSETRowChangeEvent(CType(e.Row,ASSETRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ASSETRowDeleted(Me, New ASSETRowChangeEvent(CType(e.Row,ASSETRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ASSETRowDeleting(Me, New ASSETRowChangeEvent(CType(e.Row,ASSETRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveASSETRow(ByVal row As ASSETRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As cSupportDataSet = New cSupportDataSet()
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
            attribute2.FixedValue = "ASSETDataTable"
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
    Public Class ASSET_CUSTOM_FIELDSDataTable
        Inherits Global.System.Data.TypedTableBase(Of ASSET_CUSTOM_FIELDSRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnID_FIELD As Global.System.Data.DataColumn
        
        Private columnID_ASSET As Global.System.Data.DataColumn
        
        Private columnDATA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ASSET_CUSTOM_FIELDS"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_FIELDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_FIELD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_ASSETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_ASSET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ASSET_CUSTOM_FIELDSRow
            Get
                Return CType(Me.Rows(index),ASSET_CUSTOM_FIELDSRow)
            End Get
        End Property
        
        Public Event ASSET_CUSTOM_FIELDSRowChanging As ASSET_CUSTOM_FIELDSRowChangeEventHandler
        
        Public Event ASSET_CUSTOM_FIELDSRowChanged As ASSET_CUSTOM_FIELDSRowChangeEventHandler
        
        Public Event ASSET_CUSTOM_FIELDSRowDeleting As ASSET_CUSTOM_FIELDSRowChangeEventHandler
        
        Public Event ASSET_CUSTOM_FIELDSRowDeleted As ASSET_CUSTOM_FIELDSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddASSET_CUSTOM_FIELDSRow(ByVal row As ASSET_CUSTOM_FIELDSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddASSET_CUSTOM_FIELDSRow(ByVal ID_FIELD As Integer, ByVal parentASSETRowByFK_ASSET_CUSTOM_FIELDS_ASSET As ASSETRow, ByVal DATA As String) As ASSET_CUSTOM_FIELDSRow
            Dim rowASSET_CUSTOM_FIELDSRow As ASSET_CUSTOM_FIELDSRow = CType(Me.NewRow,ASSET_CUSTOM_FIELDSRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ID_FIELD, Nothing, DATA}
            If (Not (parentASSETRowByFK_ASSET_CUSTOM_FIELDS_ASSET) Is Nothing) Then
                columnValuesArray(2) = parentASSETRowByFK_ASSET_CUSTOM_FIELDS_ASSET(0)
            End If
            rowASSET_CUSTOM_FIELDSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowASSET_CUSTOM_FIELDSRow)
            Return rowASSET_CUSTOM_FIELDSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As ASSET_CUSTOM_FIELDSRow
            Return CType(Me.Rows.Find(New Object() {ID}),ASSET_CUSTOM_FIELDSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ASSET_CUSTOM_FIELDSDataTable = CType(MyBase.Clone,ASSET_CUSTOM_FIELDSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ASSET_CUSTOM_FIELDSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnID_FIELD = MyBase.Columns("ID_FIELD")
            Me.columnID_ASSET = MyBase.Columns("ID_ASSET")
            Me.columnDATA = MyBase.Columns("DATA")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnID_FIELD = New Global.System.Data.DataColumn("ID_FIELD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_FIELD)
            Me.columnID_ASSET = New Global.System.Data.DataColumn("ID_ASSET", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_ASSET)
            Me.columnDATA = New Global.System.Data.DataColumn("DATA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATA)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            Me.columnID_FIELD.AllowDBNull = false
            Me.columnID_ASSET.AllowDBNull = false
            Me.columnDATA.AllowDBNull = false
            Me.columnDATA.MaxLength = 4000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewASSET_CUSTOM_FIELDSRow() As ASSET_CUSTOM_FIELDSRow
            Return CType(Me.NewRow,ASSET_CUSTOM_FIELDSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ASSET_CUSTOM_FIELDSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ASSET_CUSTOM_FIELDSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ASSET_CUSTOM_FIELDSRowChanged(Me, New ASSET_CUSTOM_FIELDSRowChangeEvent(CType(e.Row,ASSET_CUSTOM_FIELDSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ASSET_CUSTOM_FIELDSRowChanging(Me, New ASSET_CUSTOM_FIELDSRowChangeEvent(CType(e.Row,ASSET_CUSTOM_FIELDSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ASSET_CUSTOM_FIELDSRowDeleted(Me, New ASSET_CUSTOM_FIELDSRowChangeEvent(CType(e.Row,ASSET_CUSTOM_FIELDSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ASSET_CUSTOM_FIELDSRowDeleting(Me, New ASSET_CUSTOM_FIELDSRowChangeEvent(CType(e.Row,ASSET_CUSTOM_FIELDSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveASSET_CUSTOM_FIELDSRow(ByVal row As ASSET_CUSTOM_FIELDSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As cSupportDataSet = New cSupportDataSet()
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
            attribute2.FixedValue = "ASSET_CUSTOM_FIELDSDataTable"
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
    Public Class ASSET_GROUPSDataTable
        Inherits Global.System.Data.TypedTableBase(Of ASSET_GROUPSRow)
        
        Private columnID_MEMBER As Global.System.Data.DataColumn
        
        Private columnID_GROUP As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ASSET_GROUPS"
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
        Public ReadOnly Property ID_MEMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_MEMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_GROUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_GROUP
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ASSET_GROUPSRow
            Get
                Return CType(Me.Rows(index),ASSET_GROUPSRow)
            End Get
        End Property
        
        Public Event ASSET_GROUPSRowChanging As ASSET_GROUPSRowChangeEventHandler
        
        Public Event ASSET_GROUPSRowChanged As ASSET_GROUPSRowChangeEventHandler
        
        Public Event ASSET_GROUPSRowDeleting As ASSET_GROUPSRowChangeEventHandler
        
        Public Event ASSET_GROUPSRowDeleted As ASSET_GROUPSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddASSET_GROUPSRow(ByVal row As ASSET_GROUPSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddASSET_GROUPSRow(ByVal parentASSETRowByFK_ASSET_GROUPS_ASSET As ASSETRow, ByVal ID_GROUP As Integer) As ASSET_GROUPSRow
            Dim rowASSET_GROUPSRow As ASSET_GROUPSRow = CType(Me.NewRow,ASSET_GROUPSRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ID_GROUP}
            If (Not (parentASSETRowByFK_ASSET_GROUPS_ASSET) Is Nothing) Then
                columnValuesArray(0) = parentASSETRowByFK_ASSET_GROUPS_ASSET(0)
            End If
            rowASSET_GROUPSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowASSET_GROUPSRow)
            Return rowASSET_GROUPSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_MEMBERID_GROUP(ByVal ID_MEMBER As Integer, ByVal ID_GROUP As Integer) As ASSET_GROUPSRow
            Return CType(Me.Rows.Find(New Object() {ID_MEMBER, ID_GROUP}),ASSET_GROUPSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ASSET_GROUPSDataTable = CType(MyBase.Clone,ASSET_GROUPSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ASSET_GROUPSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_MEMBER = MyBase.Columns("ID_MEMBER")
            Me.columnID_GROUP = MyBase.Columns("ID_GROUP")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_MEMBER = New Global.System.Data.DataColumn("ID_MEMBER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_MEMBER)
            Me.columnID_GROUP = New Global.System.Data.DataColumn("ID_GROUP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_GROUP)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_MEMBER, Me.columnID_GROUP}, true))
            Me.columnID_MEMBER.AllowDBNull = false
            Me.columnID_GROUP.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewASSET_GROUPSRow() As ASSET_GROUPSRow
            Return CType(Me.NewRow,ASSET_GROUPSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ASSET_GROUPSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ASSET_GROUPSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ASSET_GROUPSRowChanged(Me, New ASSET_GROUPSRowChangeEvent(CType(e.Row,ASSET_GROUPSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ASSET_GROUPSRowChanging(Me, New ASSET_GROUPSRowChangeEvent(CType(e.Row,ASSET_GROUPSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ASSET_GROUPSRowDeleted(Me, New ASSET_GROUPSRowChangeEvent(CType(e.Row,ASSET_GROUPSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ASSET_GROUPSRowDeleting(Me, New ASSET_GROUPSRowChangeEvent(CType(e.Row,ASSET_GROUPSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveASSET_GROUPSRow(ByVal row As ASSET_GROUPSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As cSupportDataSet = New cSupportDataSet()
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
            attribute2.FixedValue = "ASSET_GROUPSDataTable"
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
    Public Class ASSET_OWNERSDataTable
        Inherits Global.System.Data.TypedTableBase(Of ASSET_OWNERSRow)
        
        Private columnID_ASSET As Global.System.Data.DataColumn
        
        Private columnID_ASSET_OWNERS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ASSET_OWNERS"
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
        Public ReadOnly Property ID_ASSETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_ASSET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_ASSET_OWNERSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_ASSET_OWNERS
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ASSET_OWNERSRow
            Get
                Return CType(Me.Rows(index),ASSET_OWNERSRow)
            End Get
        End Property
        
        Public Event ASSET_OWNERSRowChanging As ASSET_OWNERSRowChangeEventHandler
        
        Public Event ASSET_OWNERSRowChanged As ASSET_OWNERSRowChangeEventHandler
        
        Public Event ASSET_OWNERSRowDeleting As ASSET_OWNERSRowChangeEventHandler
        
        Public Event ASSET_OWNERSRowDeleted As ASSET_OWNERSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddASSET_OWNERSRow(ByVal row As ASSET_OWNERSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddASSET_OWNERSRow(ByVal parentASSETRowByFK_ASSET_OWNERS_ASSET As ASSETRow, ByVal ID_ASSET_OWNERS As Integer) As ASSET_OWNERSRow
            Dim rowASSET_OWNERSRow As ASSET_OWNERSRow = CType(Me.NewRow,ASSET_OWNERSRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ID_ASSET_OWNERS}
            If (Not (parentASSETRowByFK_ASSET_OWNERS_ASSET) Is Nothing) Then
                columnValuesArray(0) = parentASSETRowByFK_ASSET_OWNERS_ASSET(0)
            End If
            rowASSET_OWNERSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowASSET_OWNERSRow)
            Return rowASSET_OWNERSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID_ASSETID_ASSET_OWNERS(ByVal ID_ASSET As Integer, ByVal ID_ASSET_OWNERS As Integer) As ASSET_OWNERSRow
            Return CType(Me.Rows.Find(New Object() {ID_ASSET, ID_ASSET_OWNERS}),ASSET_OWNERSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ASSET_OWNERSDataTable = CType(MyBase.Clone,ASSET_OWNERSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ASSET_OWNERSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID_ASSET = MyBase.Columns("ID_ASSET")
            Me.columnID_ASSET_OWNERS = MyBase.Columns("ID_ASSET_OWNERS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID_ASSET = New Global.System.Data.DataColumn("ID_ASSET", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_ASSET)
            Me.columnID_ASSET_OWNERS = New Global.System.Data.DataColumn("ID_ASSET_OWNERS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_ASSET_OWNERS)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_ASSET, Me.columnID_ASSET_OWNERS}, true))
            Me.columnID_ASSET.AllowDBNull = false
            Me.columnID_ASSET_OWNERS.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewASSET_OWNERSRow() As ASSET_OWNERSRow
            Return CType(Me.NewRow,ASSET_OWNERSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ASSET_OWNERSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ASSET_OWNERSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ASSET_OWNERSRowChanged(Me, New ASSET_OWNERSRowChangeEvent(CType(e.Row,ASSET_OWNERSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ASSET_OWNERSRowChanging(Me, New ASSET_OWNERSRowChangeEvent(CType(e.Row,ASSET_OWNERSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ASSET_OWNERSRowDeleted(Me, New ASSET_OWNERSRowChangeEvent(CType(e.Row,ASSET_OWNERSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ASSET_OWNERSRowDeleting(Me, New ASSET_OWNERSRowChangeEvent(CType(e.Row,ASSET_OWNERSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveASSET_OWNERSRow(ByVal row As ASSET_OWNERSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As cSupportDataSet = New cSupportDataSet()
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
            attribute2.FixedValue = "ASSET_OWNERSDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ASSETRow
        Inherits Global.System.Data.DataRow
        
        Private tableASSET As ASSETDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableASSET = CType(Me.Table,ASSETDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableASSET.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableASSET.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GUID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableASSET.GUIDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GUID' in table 'ASSET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSET.GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_TYPE() As Integer
            Get
                Return CType(Me(Me.tableASSET.ID_TYPEColumn),Integer)
            End Get
            Set
                Me(Me.tableASSET.ID_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_INVENTORY_ASSET() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableASSET.ID_INVENTORY_ASSETColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_INVENTORY_ASSET' in table 'ASSET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSET.ID_INVENTORY_ASSETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MFG() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSET.MFGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MFG' in table 'ASSET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSET.MFGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSET.MODELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MODEL' in table 'ASSET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSET.MODELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCATION() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSET.LOCATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCATION' in table 'ASSET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSET.LOCATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAG_NUMBER() As String
            Get
                Return CType(Me(Me.tableASSET.TAG_NUMBERColumn),String)
            End Get
            Set
                Me(Me.tableASSET.TAG_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SERIAL_NUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSET.SERIAL_NUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SERIAL_NUMBER' in table 'ASSET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSET.SERIAL_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DT_PURCHASE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableASSET.DT_PURCHASEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DT_PURCHASE' in table 'ASSET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSET.DT_PURCHASEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DT_WAR_END() As Date
            Get
                Try 
                    Return CType(Me(Me.tableASSET.DT_WAR_ENDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DT_WAR_END' in table 'ASSET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSET.DT_WAR_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DT_MAINT_END() As Date
            Get
                Try 
                    Return CType(Me(Me.tableASSET.DT_MAINT_ENDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DT_MAINT_END' in table 'ASSET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSET.DT_MAINT_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMMENTS() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSET.COMMENTSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMMENTS' in table 'ASSET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSET.COMMENTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSET.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME' in table 'ASSET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSET.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PENDING_DELETION() As Boolean
            Get
                Return CType(Me(Me.tableASSET.PENDING_DELETIONColumn),Boolean)
            End Get
            Set
                Me(Me.tableASSET.PENDING_DELETIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYNC_KEY() As String
            Get
                Try 
                    Return CType(Me(Me.tableASSET.SYNC_KEYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SYNC_KEY' in table 'ASSET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSET.SYNC_KEYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_ASSET_RDB_INTEGRATION_DEFINITION() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableASSET.ID_ASSET_RDB_INTEGRATION_DEFINITIONColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_ASSET_RDB_INTEGRATION_DEFINITION' in table 'ASSET' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSET.ID_ASSET_RDB_INTEGRATION_DEFINITIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOURCE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableASSET.SOURCEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SOURCE' in table 'ASSET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableASSET.SOURCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGUIDNull() As Boolean
            Return Me.IsNull(Me.tableASSET.GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGUIDNull()
            Me(Me.tableASSET.GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_INVENTORY_ASSETNull() As Boolean
            Return Me.IsNull(Me.tableASSET.ID_INVENTORY_ASSETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_INVENTORY_ASSETNull()
            Me(Me.tableASSET.ID_INVENTORY_ASSETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMFGNull() As Boolean
            Return Me.IsNull(Me.tableASSET.MFGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMFGNull()
            Me(Me.tableASSET.MFGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMODELNull() As Boolean
            Return Me.IsNull(Me.tableASSET.MODELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMODELNull()
            Me(Me.tableASSET.MODELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCATIONNull() As Boolean
            Return Me.IsNull(Me.tableASSET.LOCATIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCATIONNull()
            Me(Me.tableASSET.LOCATIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSERIAL_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableASSET.SERIAL_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSERIAL_NUMBERNull()
            Me(Me.tableASSET.SERIAL_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDT_PURCHASENull() As Boolean
            Return Me.IsNull(Me.tableASSET.DT_PURCHASEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDT_PURCHASENull()
            Me(Me.tableASSET.DT_PURCHASEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDT_WAR_ENDNull() As Boolean
            Return Me.IsNull(Me.tableASSET.DT_WAR_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDT_WAR_ENDNull()
            Me(Me.tableASSET.DT_WAR_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDT_MAINT_ENDNull() As Boolean
            Return Me.IsNull(Me.tableASSET.DT_MAINT_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDT_MAINT_ENDNull()
            Me(Me.tableASSET.DT_MAINT_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOMMENTSNull() As Boolean
            Return Me.IsNull(Me.tableASSET.COMMENTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOMMENTSNull()
            Me(Me.tableASSET.COMMENTSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tableASSET.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMENull()
            Me(Me.tableASSET.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYNC_KEYNull() As Boolean
            Return Me.IsNull(Me.tableASSET.SYNC_KEYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYNC_KEYNull()
            Me(Me.tableASSET.SYNC_KEYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_ASSET_RDB_INTEGRATION_DEFINITIONNull() As Boolean
            Return Me.IsNull(Me.tableASSET.ID_ASSET_RDB_INTEGRATION_DEFINITIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_ASSET_RDB_INTEGRATION_DEFINITIONNull()
            Me(Me.tableASSET.ID_ASSET_RDB_INTEGRATION_DEFINITIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSOURCENull() As Boolean
            Return Me.IsNull(Me.tableASSET.SOURCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSOURCENull()
            Me(Me.tableASSET.SOURCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetASSET_CUSTOM_FIELDSRows() As ASSET_CUSTOM_FIELDSRow()
            If (Me.Table.ChildRelations("FK_ASSET_CUSTOM_FIELDS_ASSET") Is Nothing) Then
                Return New ASSET_CUSTOM_FIELDSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ASSET_CUSTOM_FIELDS_ASSET")),ASSET_CUSTOM_FIELDSRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetASSET_GROUPSRows() As ASSET_GROUPSRow()
            If (Me.Table.ChildRelations("FK_ASSET_GROUPS_ASSET") Is Nothing) Then
                Return New ASSET_GROUPSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ASSET_GROUPS_ASSET")),ASSET_GROUPSRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetASSET_OWNERSRows() As ASSET_OWNERSRow()
            If (Me.Table.ChildRelations("FK_ASSET_OWNERS_ASSET") Is Nothing) Then
                Return New ASSET_OWNERSRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_ASSET_OWNERS_ASSET")),ASSET_OWNERSRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ASSET_CUSTOM_FIELDSRow
        Inherits Global.System.Data.DataRow
        
        Private tableASSET_CUSTOM_FIELDS As ASSET_CUSTOM_FIELDSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableASSET_CUSTOM_FIELDS = CType(Me.Table,ASSET_CUSTOM_FIELDSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableASSET_CUSTOM_FIELDS.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableASSET_CUSTOM_FIELDS.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_FIELD() As Integer
            Get
                Return CType(Me(Me.tableASSET_CUSTOM_FIELDS.ID_FIELDColumn),Integer)
            End Get
            Set
                Me(Me.tableASSET_CUSTOM_FIELDS.ID_FIELDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_ASSET() As Integer
            Get
                Return CType(Me(Me.tableASSET_CUSTOM_FIELDS.ID_ASSETColumn),Integer)
            End Get
            Set
                Me(Me.tableASSET_CUSTOM_FIELDS.ID_ASSETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATA() As String
            Get
                Return CType(Me(Me.tableASSET_CUSTOM_FIELDS.DATAColumn),String)
            End Get
            Set
                Me(Me.tableASSET_CUSTOM_FIELDS.DATAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSETRow() As ASSETRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ASSET_CUSTOM_FIELDS_ASSET")),ASSETRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ASSET_CUSTOM_FIELDS_ASSET"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ASSET_GROUPSRow
        Inherits Global.System.Data.DataRow
        
        Private tableASSET_GROUPS As ASSET_GROUPSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableASSET_GROUPS = CType(Me.Table,ASSET_GROUPSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_MEMBER() As Integer
            Get
                Return CType(Me(Me.tableASSET_GROUPS.ID_MEMBERColumn),Integer)
            End Get
            Set
                Me(Me.tableASSET_GROUPS.ID_MEMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_GROUP() As Integer
            Get
                Return CType(Me(Me.tableASSET_GROUPS.ID_GROUPColumn),Integer)
            End Get
            Set
                Me(Me.tableASSET_GROUPS.ID_GROUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSETRow() As ASSETRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ASSET_GROUPS_ASSET")),ASSETRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ASSET_GROUPS_ASSET"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ASSET_OWNERSRow
        Inherits Global.System.Data.DataRow
        
        Private tableASSET_OWNERS As ASSET_OWNERSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableASSET_OWNERS = CType(Me.Table,ASSET_OWNERSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_ASSET() As Integer
            Get
                Return CType(Me(Me.tableASSET_OWNERS.ID_ASSETColumn),Integer)
            End Get
            Set
                Me(Me.tableASSET_OWNERS.ID_ASSETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_ASSET_OWNERS() As Integer
            Get
                Return CType(Me(Me.tableASSET_OWNERS.ID_ASSET_OWNERSColumn),Integer)
            End Get
            Set
                Me(Me.tableASSET_OWNERS.ID_ASSET_OWNERSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASSETRow() As ASSETRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ASSET_OWNERS_ASSET")),ASSETRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ASSET_OWNERS_ASSET"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ASSETRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ASSETRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ASSETRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ASSETRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ASSET_CUSTOM_FIELDSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ASSET_CUSTOM_FIELDSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ASSET_CUSTOM_FIELDSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ASSET_CUSTOM_FIELDSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ASSET_GROUPSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ASSET_GROUPSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ASSET_GROUPSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ASSET_GROUPSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ASSET_OWNERSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ASSET_OWNERSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ASSET_OWNERSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ASSET_OWNERSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
