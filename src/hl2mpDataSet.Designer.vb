'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("hl2mpDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class hl2mpDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablehl2mp As hl2mpDataTable
    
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
            If (Not (ds.Tables("hl2mp")) Is Nothing) Then
                MyBase.Tables.Add(New hl2mpDataTable(ds.Tables("hl2mp")))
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
    Public ReadOnly Property hl2mp() As hl2mpDataTable
        Get
            Return Me.tablehl2mp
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
        Dim cln As hl2mpDataSet = CType(MyBase.Clone,hl2mpDataSet)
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
            If (Not (ds.Tables("hl2mp")) Is Nothing) Then
                MyBase.Tables.Add(New hl2mpDataTable(ds.Tables("hl2mp")))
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
        Me.tablehl2mp = CType(MyBase.Tables("hl2mp"),hl2mpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehl2mp) Is Nothing) Then
                Me.tablehl2mp.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "hl2mpDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/hl2mpDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablehl2mp = New hl2mpDataTable()
        MyBase.Tables.Add(Me.tablehl2mp)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializehl2mp() As Boolean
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
        Dim ds As hl2mpDataSet = New hl2mpDataSet()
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
    
    Public Delegate Sub hl2mpRowChangeEventHandler(ByVal sender As Object, ByVal e As hl2mpRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class hl2mpDataTable
        Inherits Global.System.Data.TypedTableBase(Of hl2mpRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnhostname As Global.System.Data.DataColumn
        
        Private columnrcon_password As Global.System.Data.DataColumn
        
        Private columnsv_lan As Global.System.Data.DataColumn
        
        Private columnsv_contact As Global.System.Data.DataColumn
        
        Private columnsv_region As Global.System.Data.DataColumn
        
        Private columnmp_flashlight As Global.System.Data.DataColumn
        
        Private columnmp_forcespawn As Global.System.Data.DataColumn
        
        Private columnmp_teamplay As Global.System.Data.DataColumn
        
        Private columnmp_friendlyfire As Global.System.Data.DataColumn
        
        Private columnsk_suitcharger As Global.System.Data.DataColumn
        
        Private columnsk_suitcharger_citadel As Global.System.Data.DataColumn
        
        Private columnsk_suitcharger_citadel_maxarmor As Global.System.Data.DataColumn
        
        Private columnsk_battery As Global.System.Data.DataColumn
        
        Private columnsk_healthcharger As Global.System.Data.DataColumn
        
        Private columnsk_healthkit As Global.System.Data.DataColumn
        
        Private columnsk_healthvial As Global.System.Data.DataColumn
        
        Private columnmp_timelimit As Global.System.Data.DataColumn
        
        Private columnmp_fraglimit As Global.System.Data.DataColumn
        
        Private columnsv_maxrate As Global.System.Data.DataColumn
        
        Private columnsv_minrate As Global.System.Data.DataColumn
        
        Private columnsv_maxupdaterate As Global.System.Data.DataColumn
        
        Private columnsv_minupdaterate As Global.System.Data.DataColumn
        
        Private columnsv_allowdownload As Global.System.Data.DataColumn
        
        Private columnsv_allowupload As Global.System.Data.DataColumn
        
        Private columnlog As Global.System.Data.DataColumn
        
        Private columnlog_echo As Global.System.Data.DataColumn
        
        Private columnlog_file As Global.System.Data.DataColumn
        
        Private columnlog_onefile As Global.System.Data.DataColumn
        
        Private columnlog_bans As Global.System.Data.DataColumn
        
        Private columnsv_voiceenable As Global.System.Data.DataColumn
        
        Private columnsv_cheats As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "hl2mp"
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
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hostnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhostname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rcon_passwordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrcon_password
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_lanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_lan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_contactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_contact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_regionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_region
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_flashlightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_flashlight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_forcespawnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_forcespawn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_teamplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_teamplay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_friendlyfireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_friendlyfire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sk_suitchargerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsk_suitcharger
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sk_suitcharger_citadelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsk_suitcharger_citadel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sk_suitcharger_citadel_maxarmorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsk_suitcharger_citadel_maxarmor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sk_batteryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsk_battery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sk_healthchargerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsk_healthcharger
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sk_healthkitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsk_healthkit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sk_healthvialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsk_healthvial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_timelimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_timelimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_fraglimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_fraglimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_maxrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_maxrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_minrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_minrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_maxupdaterateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_maxupdaterate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_minupdaterateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_minupdaterate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_allowdownloadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_allowdownload
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_allowuploadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_allowupload
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property logColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlog
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property log_echoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlog_echo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property log_fileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlog_file
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property log_onefileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlog_onefile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property log_bansColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlog_bans
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_voiceenableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_voiceenable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_cheatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_cheats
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As hl2mpRow
            Get
                Return CType(Me.Rows(index),hl2mpRow)
            End Get
        End Property
        
        Public Event hl2mpRowChanging As hl2mpRowChangeEventHandler
        
        Public Event hl2mpRowChanged As hl2mpRowChangeEventHandler
        
        Public Event hl2mpRowDeleting As hl2mpRowChangeEventHandler
        
        Public Event hl2mpRowDeleted As hl2mpRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addhl2mpRow(ByVal row As hl2mpRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addhl2mpRow( _
                    ByVal hostname As String,  _
                    ByVal rcon_password As String,  _
                    ByVal sv_lan As String,  _
                    ByVal sv_contact As String,  _
                    ByVal sv_region As String,  _
                    ByVal mp_flashlight As String,  _
                    ByVal mp_forcespawn As String,  _
                    ByVal mp_teamplay As String,  _
                    ByVal mp_friendlyfire As String,  _
                    ByVal sk_suitcharger As String,  _
                    ByVal sk_suitcharger_citadel As String,  _
                    ByVal sk_suitcharger_citadel_maxarmor As String,  _
                    ByVal sk_battery As String,  _
                    ByVal sk_healthcharger As String,  _
                    ByVal sk_healthkit As String,  _
                    ByVal sk_healthvial As String,  _
                    ByVal mp_timelimit As String,  _
                    ByVal mp_fraglimit As String,  _
                    ByVal sv_maxrate As String,  _
                    ByVal sv_minrate As String,  _
                    ByVal sv_maxupdaterate As String,  _
                    ByVal sv_minupdaterate As String,  _
                    ByVal sv_allowdownload As String,  _
                    ByVal sv_allowupload As String,  _
                    ByVal log As String,  _
                    ByVal log_echo As String,  _
                    ByVal log_file As String,  _
                    ByVal log_onefile As String,  _
                    ByVal log_bans As String,  _
                    ByVal sv_voiceenable As String,  _
                    ByVal sv_cheats As String) As hl2mpRow
            Dim rowhl2mpRow As hl2mpRow = CType(Me.NewRow,hl2mpRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, hostname, rcon_password, sv_lan, sv_contact, sv_region, mp_flashlight, mp_forcespawn, mp_teamplay, mp_friendlyfire, sk_suitcharger, sk_suitcharger_citadel, sk_suitcharger_citadel_maxarmor, sk_battery, sk_healthcharger, sk_healthkit, sk_healthvial, mp_timelimit, mp_fraglimit, sv_maxrate, sv_minrate, sv_maxupdaterate, sv_minupdaterate, sv_allowdownload, sv_allowupload, log, log_echo, log_file, log_onefile, log_bans, sv_voiceenable, sv_cheats}
            rowhl2mpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowhl2mpRow)
            Return rowhl2mpRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As hl2mpRow
            Return CType(Me.Rows.Find(New Object() {id}),hl2mpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As hl2mpDataTable = CType(MyBase.Clone,hl2mpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New hl2mpDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnhostname = MyBase.Columns("hostname")
            Me.columnrcon_password = MyBase.Columns("rcon_password")
            Me.columnsv_lan = MyBase.Columns("sv_lan")
            Me.columnsv_contact = MyBase.Columns("sv_contact")
            Me.columnsv_region = MyBase.Columns("sv_region")
            Me.columnmp_flashlight = MyBase.Columns("mp_flashlight")
            Me.columnmp_forcespawn = MyBase.Columns("mp_forcespawn")
            Me.columnmp_teamplay = MyBase.Columns("mp_teamplay")
            Me.columnmp_friendlyfire = MyBase.Columns("mp_friendlyfire")
            Me.columnsk_suitcharger = MyBase.Columns("sk_suitcharger")
            Me.columnsk_suitcharger_citadel = MyBase.Columns("sk_suitcharger_citadel")
            Me.columnsk_suitcharger_citadel_maxarmor = MyBase.Columns("sk_suitcharger_citadel_maxarmor")
            Me.columnsk_battery = MyBase.Columns("sk_battery")
            Me.columnsk_healthcharger = MyBase.Columns("sk_healthcharger")
            Me.columnsk_healthkit = MyBase.Columns("sk_healthkit")
            Me.columnsk_healthvial = MyBase.Columns("sk_healthvial")
            Me.columnmp_timelimit = MyBase.Columns("mp_timelimit")
            Me.columnmp_fraglimit = MyBase.Columns("mp_fraglimit")
            Me.columnsv_maxrate = MyBase.Columns("sv_maxrate")
            Me.columnsv_minrate = MyBase.Columns("sv_minrate")
            Me.columnsv_maxupdaterate = MyBase.Columns("sv_maxupdaterate")
            Me.columnsv_minupdaterate = MyBase.Columns("sv_minupdaterate")
            Me.columnsv_allowdownload = MyBase.Columns("sv_allowdownload")
            Me.columnsv_allowupload = MyBase.Columns("sv_allowupload")
            Me.columnlog = MyBase.Columns("log")
            Me.columnlog_echo = MyBase.Columns("log_echo")
            Me.columnlog_file = MyBase.Columns("log_file")
            Me.columnlog_onefile = MyBase.Columns("log_onefile")
            Me.columnlog_bans = MyBase.Columns("log_bans")
            Me.columnsv_voiceenable = MyBase.Columns("sv_voiceenable")
            Me.columnsv_cheats = MyBase.Columns("sv_cheats")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnhostname = New Global.System.Data.DataColumn("hostname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhostname)
            Me.columnrcon_password = New Global.System.Data.DataColumn("rcon_password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrcon_password)
            Me.columnsv_lan = New Global.System.Data.DataColumn("sv_lan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_lan)
            Me.columnsv_contact = New Global.System.Data.DataColumn("sv_contact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_contact)
            Me.columnsv_region = New Global.System.Data.DataColumn("sv_region", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_region)
            Me.columnmp_flashlight = New Global.System.Data.DataColumn("mp_flashlight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_flashlight)
            Me.columnmp_forcespawn = New Global.System.Data.DataColumn("mp_forcespawn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_forcespawn)
            Me.columnmp_teamplay = New Global.System.Data.DataColumn("mp_teamplay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_teamplay)
            Me.columnmp_friendlyfire = New Global.System.Data.DataColumn("mp_friendlyfire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_friendlyfire)
            Me.columnsk_suitcharger = New Global.System.Data.DataColumn("sk_suitcharger", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsk_suitcharger)
            Me.columnsk_suitcharger_citadel = New Global.System.Data.DataColumn("sk_suitcharger_citadel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsk_suitcharger_citadel)
            Me.columnsk_suitcharger_citadel_maxarmor = New Global.System.Data.DataColumn("sk_suitcharger_citadel_maxarmor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsk_suitcharger_citadel_maxarmor)
            Me.columnsk_battery = New Global.System.Data.DataColumn("sk_battery", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsk_battery)
            Me.columnsk_healthcharger = New Global.System.Data.DataColumn("sk_healthcharger", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsk_healthcharger)
            Me.columnsk_healthkit = New Global.System.Data.DataColumn("sk_healthkit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsk_healthkit)
            Me.columnsk_healthvial = New Global.System.Data.DataColumn("sk_healthvial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsk_healthvial)
            Me.columnmp_timelimit = New Global.System.Data.DataColumn("mp_timelimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_timelimit)
            Me.columnmp_fraglimit = New Global.System.Data.DataColumn("mp_fraglimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_fraglimit)
            Me.columnsv_maxrate = New Global.System.Data.DataColumn("sv_maxrate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_maxrate)
            Me.columnsv_minrate = New Global.System.Data.DataColumn("sv_minrate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_minrate)
            Me.columnsv_maxupdaterate = New Global.System.Data.DataColumn("sv_maxupdaterate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_maxupdaterate)
            Me.columnsv_minupdaterate = New Global.System.Data.DataColumn("sv_minupdaterate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_minupdaterate)
            Me.columnsv_allowdownload = New Global.System.Data.DataColumn("sv_allowdownload", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_allowdownload)
            Me.columnsv_allowupload = New Global.System.Data.DataColumn("sv_allowupload", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_allowupload)
            Me.columnlog = New Global.System.Data.DataColumn("log", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlog)
            Me.columnlog_echo = New Global.System.Data.DataColumn("log_echo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlog_echo)
            Me.columnlog_file = New Global.System.Data.DataColumn("log_file", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlog_file)
            Me.columnlog_onefile = New Global.System.Data.DataColumn("log_onefile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlog_onefile)
            Me.columnlog_bans = New Global.System.Data.DataColumn("log_bans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlog_bans)
            Me.columnsv_voiceenable = New Global.System.Data.DataColumn("sv_voiceenable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_voiceenable)
            Me.columnsv_cheats = New Global.System.Data.DataColumn("sv_cheats", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_cheats)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnhostname.MaxLength = 100
            Me.columnrcon_password.MaxLength = 100
            Me.columnsv_lan.MaxLength = 100
            Me.columnsv_contact.MaxLength = 100
            Me.columnsv_region.MaxLength = 100
            Me.columnmp_flashlight.MaxLength = 100
            Me.columnmp_forcespawn.MaxLength = 100
            Me.columnmp_teamplay.MaxLength = 100
            Me.columnmp_friendlyfire.MaxLength = 100
            Me.columnsk_suitcharger.MaxLength = 100
            Me.columnsk_suitcharger_citadel.MaxLength = 100
            Me.columnsk_suitcharger_citadel_maxarmor.MaxLength = 100
            Me.columnsk_battery.MaxLength = 100
            Me.columnsk_healthcharger.MaxLength = 100
            Me.columnsk_healthkit.MaxLength = 100
            Me.columnsk_healthvial.MaxLength = 100
            Me.columnmp_timelimit.MaxLength = 100
            Me.columnmp_fraglimit.MaxLength = 100
            Me.columnsv_maxrate.MaxLength = 100
            Me.columnsv_minrate.MaxLength = 100
            Me.columnsv_maxupdaterate.MaxLength = 100
            Me.columnsv_minupdaterate.MaxLength = 100
            Me.columnsv_allowdownload.MaxLength = 100
            Me.columnsv_allowupload.MaxLength = 100
            Me.columnlog.MaxLength = 100
            Me.columnlog_echo.MaxLength = 100
            Me.columnlog_file.MaxLength = 100
            Me.columnlog_onefile.MaxLength = 100
            Me.columnlog_bans.MaxLength = 100
            Me.columnsv_voiceenable.MaxLength = 100
            Me.columnsv_cheats.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newhl2mpRow() As hl2mpRow
            Return CType(Me.NewRow,hl2mpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New hl2mpRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(hl2mpRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent hl2mpRowChanged(Me, New hl2mpRowChangeEvent(CType(e.Row,hl2mpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent hl2mpRowChanging(Me, New hl2mpRowChangeEvent(CType(e.Row,hl2mpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent hl2mpRowDeleted(Me, New hl2mpRowChangeEvent(CType(e.Row,hl2mpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent hl2mpRowDeleting(Me, New hl2mpRowChangeEvent(CType(e.Row,hl2mpRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removehl2mpRow(ByVal row As hl2mpRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As hl2mpDataSet = New hl2mpDataSet()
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
            attribute2.FixedValue = "hl2mpDataTable"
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
    Public Class hl2mpRow
        Inherits Global.System.Data.DataRow
        
        Private tablehl2mp As hl2mpDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablehl2mp = CType(Me.Table,hl2mpDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablehl2mp.idColumn),Integer)
            End Get
            Set
                Me(Me.tablehl2mp.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hostname() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.hostnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hostname' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.hostnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rcon_password() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.rcon_passwordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rcon_password' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.rcon_passwordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_lan() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.sv_lanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_lan' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.sv_lanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_contact() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.sv_contactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_contact' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.sv_contactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_region() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.sv_regionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_region' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.sv_regionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_flashlight() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.mp_flashlightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_flashlight' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.mp_flashlightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_forcespawn() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.mp_forcespawnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_forcespawn' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.mp_forcespawnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_teamplay() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.mp_teamplayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_teamplay' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.mp_teamplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_friendlyfire() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.mp_friendlyfireColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_friendlyfire' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.mp_friendlyfireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sk_suitcharger() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.sk_suitchargerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sk_suitcharger' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.sk_suitchargerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sk_suitcharger_citadel() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.sk_suitcharger_citadelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sk_suitcharger_citadel' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.sk_suitcharger_citadelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sk_suitcharger_citadel_maxarmor() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.sk_suitcharger_citadel_maxarmorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sk_suitcharger_citadel_maxarmor' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.sk_suitcharger_citadel_maxarmorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sk_battery() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.sk_batteryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sk_battery' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.sk_batteryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sk_healthcharger() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.sk_healthchargerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sk_healthcharger' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.sk_healthchargerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sk_healthkit() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.sk_healthkitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sk_healthkit' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.sk_healthkitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sk_healthvial() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.sk_healthvialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sk_healthvial' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.sk_healthvialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_timelimit() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.mp_timelimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_timelimit' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.mp_timelimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_fraglimit() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.mp_fraglimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_fraglimit' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.mp_fraglimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_maxrate() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.sv_maxrateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_maxrate' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.sv_maxrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_minrate() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.sv_minrateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_minrate' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.sv_minrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_maxupdaterate() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.sv_maxupdaterateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_maxupdaterate' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.sv_maxupdaterateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_minupdaterate() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.sv_minupdaterateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_minupdaterate' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.sv_minupdaterateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_allowdownload() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.sv_allowdownloadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_allowdownload' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.sv_allowdownloadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_allowupload() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.sv_allowuploadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_allowupload' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.sv_allowuploadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property log() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.logColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'log' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.logColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property log_echo() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.log_echoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'log_echo' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.log_echoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property log_file() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.log_fileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'log_file' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.log_fileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property log_onefile() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.log_onefileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'log_onefile' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.log_onefileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property log_bans() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.log_bansColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'log_bans' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.log_bansColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_voiceenable() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.sv_voiceenableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_voiceenable' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.sv_voiceenableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_cheats() As String
            Get
                Try 
                    Return CType(Me(Me.tablehl2mp.sv_cheatsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_cheats' in table 'hl2mp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablehl2mp.sv_cheatsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshostnameNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.hostnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethostnameNull()
            Me(Me.tablehl2mp.hostnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrcon_passwordNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.rcon_passwordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrcon_passwordNull()
            Me(Me.tablehl2mp.rcon_passwordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_lanNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.sv_lanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_lanNull()
            Me(Me.tablehl2mp.sv_lanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_contactNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.sv_contactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_contactNull()
            Me(Me.tablehl2mp.sv_contactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_regionNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.sv_regionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_regionNull()
            Me(Me.tablehl2mp.sv_regionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_flashlightNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.mp_flashlightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_flashlightNull()
            Me(Me.tablehl2mp.mp_flashlightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_forcespawnNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.mp_forcespawnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_forcespawnNull()
            Me(Me.tablehl2mp.mp_forcespawnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_teamplayNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.mp_teamplayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_teamplayNull()
            Me(Me.tablehl2mp.mp_teamplayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_friendlyfireNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.mp_friendlyfireColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_friendlyfireNull()
            Me(Me.tablehl2mp.mp_friendlyfireColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issk_suitchargerNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.sk_suitchargerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsk_suitchargerNull()
            Me(Me.tablehl2mp.sk_suitchargerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issk_suitcharger_citadelNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.sk_suitcharger_citadelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsk_suitcharger_citadelNull()
            Me(Me.tablehl2mp.sk_suitcharger_citadelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issk_suitcharger_citadel_maxarmorNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.sk_suitcharger_citadel_maxarmorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsk_suitcharger_citadel_maxarmorNull()
            Me(Me.tablehl2mp.sk_suitcharger_citadel_maxarmorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issk_batteryNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.sk_batteryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsk_batteryNull()
            Me(Me.tablehl2mp.sk_batteryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issk_healthchargerNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.sk_healthchargerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsk_healthchargerNull()
            Me(Me.tablehl2mp.sk_healthchargerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issk_healthkitNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.sk_healthkitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsk_healthkitNull()
            Me(Me.tablehl2mp.sk_healthkitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issk_healthvialNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.sk_healthvialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsk_healthvialNull()
            Me(Me.tablehl2mp.sk_healthvialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_timelimitNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.mp_timelimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_timelimitNull()
            Me(Me.tablehl2mp.mp_timelimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_fraglimitNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.mp_fraglimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_fraglimitNull()
            Me(Me.tablehl2mp.mp_fraglimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_maxrateNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.sv_maxrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_maxrateNull()
            Me(Me.tablehl2mp.sv_maxrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_minrateNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.sv_minrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_minrateNull()
            Me(Me.tablehl2mp.sv_minrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_maxupdaterateNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.sv_maxupdaterateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_maxupdaterateNull()
            Me(Me.tablehl2mp.sv_maxupdaterateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_minupdaterateNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.sv_minupdaterateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_minupdaterateNull()
            Me(Me.tablehl2mp.sv_minupdaterateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_allowdownloadNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.sv_allowdownloadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_allowdownloadNull()
            Me(Me.tablehl2mp.sv_allowdownloadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_allowuploadNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.sv_allowuploadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_allowuploadNull()
            Me(Me.tablehl2mp.sv_allowuploadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslogNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.logColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlogNull()
            Me(Me.tablehl2mp.logColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islog_echoNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.log_echoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlog_echoNull()
            Me(Me.tablehl2mp.log_echoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islog_fileNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.log_fileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlog_fileNull()
            Me(Me.tablehl2mp.log_fileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islog_onefileNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.log_onefileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlog_onefileNull()
            Me(Me.tablehl2mp.log_onefileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islog_bansNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.log_bansColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlog_bansNull()
            Me(Me.tablehl2mp.log_bansColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_voiceenableNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.sv_voiceenableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_voiceenableNull()
            Me(Me.tablehl2mp.sv_voiceenableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_cheatsNull() As Boolean
            Return Me.IsNull(Me.tablehl2mp.sv_cheatsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_cheatsNull()
            Me(Me.tablehl2mp.sv_cheatsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class hl2mpRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As hl2mpRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As hl2mpRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As hl2mpRow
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
