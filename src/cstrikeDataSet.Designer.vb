'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("cstrikeDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class cstrikeDataSet
    Inherits Global.System.Data.DataSet
    
    Private tablecstrike As cstrikeDataTable
    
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
            If (Not (ds.Tables("cstrike")) Is Nothing) Then
                MyBase.Tables.Add(New cstrikeDataTable(ds.Tables("cstrike")))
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
    Public ReadOnly Property cstrike() As cstrikeDataTable
        Get
            Return Me.tablecstrike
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
        Dim cln As cstrikeDataSet = CType(MyBase.Clone,cstrikeDataSet)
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
            If (Not (ds.Tables("cstrike")) Is Nothing) Then
                MyBase.Tables.Add(New cstrikeDataTable(ds.Tables("cstrike")))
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
        Me.tablecstrike = CType(MyBase.Tables("cstrike"),cstrikeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecstrike) Is Nothing) Then
                Me.tablecstrike.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "cstrikeDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/cstrikeDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecstrike = New cstrikeDataTable()
        MyBase.Tables.Add(Me.tablecstrike)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecstrike() As Boolean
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
        Dim ds As cstrikeDataSet = New cstrikeDataSet()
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
    
    Public Delegate Sub cstrikeRowChangeEventHandler(ByVal sender As Object, ByVal e As cstrikeRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class cstrikeDataTable
        Inherits Global.System.Data.TypedTableBase(Of cstrikeRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnhostname As Global.System.Data.DataColumn
        
        Private columnrcon_password As Global.System.Data.DataColumn
        
        Private columnsv_password As Global.System.Data.DataColumn
        
        Private columnmp_friendlyfire As Global.System.Data.DataColumn
        
        Private columnmp_footsteps As Global.System.Data.DataColumn
        
        Private columnmp_autoteambalance As Global.System.Data.DataColumn
        
        Private columnmp_autokick As Global.System.Data.DataColumn
        
        Private columnmp_flashlight As Global.System.Data.DataColumn
        
        Private columnmp_tkpunish As Global.System.Data.DataColumn
        
        Private columnmp_forcecamera As Global.System.Data.DataColumn
        
        Private columnsv_alltalk As Global.System.Data.DataColumn
        
        Private columnsv_pausable As Global.System.Data.DataColumn
        
        Private columnsv_cheats As Global.System.Data.DataColumn
        
        Private columnsv_consistency As Global.System.Data.DataColumn
        
        Private columnsv_allowupload As Global.System.Data.DataColumn
        
        Private columnsv_allowdownload As Global.System.Data.DataColumn
        
        Private columnsv_maxspeed As Global.System.Data.DataColumn
        
        Private columnmp_limitteams As Global.System.Data.DataColumn
        
        Private columnmp_hostagepenalty As Global.System.Data.DataColumn
        
        Private columnsv_voiceenable As Global.System.Data.DataColumn
        
        Private columnmp_allowspectators As Global.System.Data.DataColumn
        
        Private columnmp_timelimit As Global.System.Data.DataColumn
        
        Private columnmp_chattime As Global.System.Data.DataColumn
        
        Private columnsv_timeout As Global.System.Data.DataColumn
        
        Private columnmp_freezetime As Global.System.Data.DataColumn
        
        Private columnmp_roundtime As Global.System.Data.DataColumn
        
        Private columnmp_startmoney As Global.System.Data.DataColumn
        
        Private columnmp_c4timer As Global.System.Data.DataColumn
        
        Private columnmp_fraglimit As Global.System.Data.DataColumn
        
        Private columnmp_maxrounds As Global.System.Data.DataColumn
        
        Private columnmp_winlimit As Global.System.Data.DataColumn
        
        Private columnmp_spawnprotectiontime As Global.System.Data.DataColumn
        
        Private columnsv_minrate As Global.System.Data.DataColumn
        
        Private columnsv_maxrate As Global.System.Data.DataColumn
        
        Private columndecalfrequency As Global.System.Data.DataColumn
        
        Private columnsv_maxupdaterate As Global.System.Data.DataColumn
        
        Private columnsv_minupdaterate As Global.System.Data.DataColumn
        
        Private columnlog As Global.System.Data.DataColumn
        
        Private columnsv_logbans As Global.System.Data.DataColumn
        
        Private columnsv_logecho As Global.System.Data.DataColumn
        
        Private columnsv_logfile As Global.System.Data.DataColumn
        
        Private columnsv_log_onefile As Global.System.Data.DataColumn
        
        Private columnsv_lan As Global.System.Data.DataColumn
        
        Private columnsv_contact As Global.System.Data.DataColumn
        
        Private columnmani As Global.System.Data.DataColumn
        
        Private columnmani_quake As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cstrike"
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
        Public ReadOnly Property sv_passwordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_password
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_friendlyfireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_friendlyfire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_footstepsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_footsteps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_autoteambalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_autoteambalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_autokickColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_autokick
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_flashlightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_flashlight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_tkpunishColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_tkpunish
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_forcecameraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_forcecamera
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_alltalkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_alltalk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_pausableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_pausable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_cheatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_cheats
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_consistencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_consistency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_allowuploadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_allowupload
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_allowdownloadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_allowdownload
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_maxspeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_maxspeed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_limitteamsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_limitteams
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_hostagepenaltyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_hostagepenalty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_voiceenableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_voiceenable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_allowspectatorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_allowspectators
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_timelimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_timelimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_chattimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_chattime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_timeoutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_timeout
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_freezetimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_freezetime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_roundtimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_roundtime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_startmoneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_startmoney
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_c4timerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_c4timer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_fraglimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_fraglimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_maxroundsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_maxrounds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_winlimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_winlimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_spawnprotectiontimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_spawnprotectiontime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_minrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_minrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_maxrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_maxrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property decalfrequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndecalfrequency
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
        Public ReadOnly Property logColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlog
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_logbansColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_logbans
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_logechoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_logecho
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_logfileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_logfile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_log_onefileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_log_onefile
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
        Public ReadOnly Property maniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmani
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mani_quakeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmani_quake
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As cstrikeRow
            Get
                Return CType(Me.Rows(index),cstrikeRow)
            End Get
        End Property
        
        Public Event cstrikeRowChanging As cstrikeRowChangeEventHandler
        
        Public Event cstrikeRowChanged As cstrikeRowChangeEventHandler
        
        Public Event cstrikeRowDeleting As cstrikeRowChangeEventHandler
        
        Public Event cstrikeRowDeleted As cstrikeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddcstrikeRow(ByVal row As cstrikeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddcstrikeRow( _
                    ByVal hostname As String,  _
                    ByVal rcon_password As String,  _
                    ByVal sv_password As String,  _
                    ByVal mp_friendlyfire As String,  _
                    ByVal mp_footsteps As String,  _
                    ByVal mp_autoteambalance As String,  _
                    ByVal mp_autokick As String,  _
                    ByVal mp_flashlight As String,  _
                    ByVal mp_tkpunish As String,  _
                    ByVal mp_forcecamera As String,  _
                    ByVal sv_alltalk As String,  _
                    ByVal sv_pausable As String,  _
                    ByVal sv_cheats As String,  _
                    ByVal sv_consistency As String,  _
                    ByVal sv_allowupload As String,  _
                    ByVal sv_allowdownload As String,  _
                    ByVal sv_maxspeed As String,  _
                    ByVal mp_limitteams As String,  _
                    ByVal mp_hostagepenalty As String,  _
                    ByVal sv_voiceenable As String,  _
                    ByVal mp_allowspectators As String,  _
                    ByVal mp_timelimit As String,  _
                    ByVal mp_chattime As String,  _
                    ByVal sv_timeout As String,  _
                    ByVal mp_freezetime As String,  _
                    ByVal mp_roundtime As String,  _
                    ByVal mp_startmoney As String,  _
                    ByVal mp_c4timer As String,  _
                    ByVal mp_fraglimit As String,  _
                    ByVal mp_maxrounds As String,  _
                    ByVal mp_winlimit As String,  _
                    ByVal mp_spawnprotectiontime As String,  _
                    ByVal sv_minrate As String,  _
                    ByVal sv_maxrate As String,  _
                    ByVal decalfrequency As String,  _
                    ByVal sv_maxupdaterate As String,  _
                    ByVal sv_minupdaterate As String,  _
                    ByVal log As String,  _
                    ByVal sv_logbans As String,  _
                    ByVal sv_logecho As String,  _
                    ByVal sv_logfile As String,  _
                    ByVal sv_log_onefile As String,  _
                    ByVal sv_lan As String,  _
                    ByVal sv_contact As String,  _
                    ByVal mani As String,  _
                    ByVal mani_quake As String) As cstrikeRow
            Dim rowcstrikeRow As cstrikeRow = CType(Me.NewRow,cstrikeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, hostname, rcon_password, sv_password, mp_friendlyfire, mp_footsteps, mp_autoteambalance, mp_autokick, mp_flashlight, mp_tkpunish, mp_forcecamera, sv_alltalk, sv_pausable, sv_cheats, sv_consistency, sv_allowupload, sv_allowdownload, sv_maxspeed, mp_limitteams, mp_hostagepenalty, sv_voiceenable, mp_allowspectators, mp_timelimit, mp_chattime, sv_timeout, mp_freezetime, mp_roundtime, mp_startmoney, mp_c4timer, mp_fraglimit, mp_maxrounds, mp_winlimit, mp_spawnprotectiontime, sv_minrate, sv_maxrate, decalfrequency, sv_maxupdaterate, sv_minupdaterate, log, sv_logbans, sv_logecho, sv_logfile, sv_log_onefile, sv_lan, sv_contact, mani, mani_quake}
            rowcstrikeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcstrikeRow)
            Return rowcstrikeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As cstrikeRow
            Return CType(Me.Rows.Find(New Object() {id}),cstrikeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As cstrikeDataTable = CType(MyBase.Clone,cstrikeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New cstrikeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnhostname = MyBase.Columns("hostname")
            Me.columnrcon_password = MyBase.Columns("rcon_password")
            Me.columnsv_password = MyBase.Columns("sv_password")
            Me.columnmp_friendlyfire = MyBase.Columns("mp_friendlyfire")
            Me.columnmp_footsteps = MyBase.Columns("mp_footsteps")
            Me.columnmp_autoteambalance = MyBase.Columns("mp_autoteambalance")
            Me.columnmp_autokick = MyBase.Columns("mp_autokick")
            Me.columnmp_flashlight = MyBase.Columns("mp_flashlight")
            Me.columnmp_tkpunish = MyBase.Columns("mp_tkpunish")
            Me.columnmp_forcecamera = MyBase.Columns("mp_forcecamera")
            Me.columnsv_alltalk = MyBase.Columns("sv_alltalk")
            Me.columnsv_pausable = MyBase.Columns("sv_pausable")
            Me.columnsv_cheats = MyBase.Columns("sv_cheats")
            Me.columnsv_consistency = MyBase.Columns("sv_consistency")
            Me.columnsv_allowupload = MyBase.Columns("sv_allowupload")
            Me.columnsv_allowdownload = MyBase.Columns("sv_allowdownload")
            Me.columnsv_maxspeed = MyBase.Columns("sv_maxspeed")
            Me.columnmp_limitteams = MyBase.Columns("mp_limitteams")
            Me.columnmp_hostagepenalty = MyBase.Columns("mp_hostagepenalty")
            Me.columnsv_voiceenable = MyBase.Columns("sv_voiceenable")
            Me.columnmp_allowspectators = MyBase.Columns("mp_allowspectators")
            Me.columnmp_timelimit = MyBase.Columns("mp_timelimit")
            Me.columnmp_chattime = MyBase.Columns("mp_chattime")
            Me.columnsv_timeout = MyBase.Columns("sv_timeout")
            Me.columnmp_freezetime = MyBase.Columns("mp_freezetime")
            Me.columnmp_roundtime = MyBase.Columns("mp_roundtime")
            Me.columnmp_startmoney = MyBase.Columns("mp_startmoney")
            Me.columnmp_c4timer = MyBase.Columns("mp_c4timer")
            Me.columnmp_fraglimit = MyBase.Columns("mp_fraglimit")
            Me.columnmp_maxrounds = MyBase.Columns("mp_maxrounds")
            Me.columnmp_winlimit = MyBase.Columns("mp_winlimit")
            Me.columnmp_spawnprotectiontime = MyBase.Columns("mp_spawnprotectiontime")
            Me.columnsv_minrate = MyBase.Columns("sv_minrate")
            Me.columnsv_maxrate = MyBase.Columns("sv_maxrate")
            Me.columndecalfrequency = MyBase.Columns("decalfrequency")
            Me.columnsv_maxupdaterate = MyBase.Columns("sv_maxupdaterate")
            Me.columnsv_minupdaterate = MyBase.Columns("sv_minupdaterate")
            Me.columnlog = MyBase.Columns("log")
            Me.columnsv_logbans = MyBase.Columns("sv_logbans")
            Me.columnsv_logecho = MyBase.Columns("sv_logecho")
            Me.columnsv_logfile = MyBase.Columns("sv_logfile")
            Me.columnsv_log_onefile = MyBase.Columns("sv_log_onefile")
            Me.columnsv_lan = MyBase.Columns("sv_lan")
            Me.columnsv_contact = MyBase.Columns("sv_contact")
            Me.columnmani = MyBase.Columns("mani")
            Me.columnmani_quake = MyBase.Columns("mani_quake")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnhostname = New Global.System.Data.DataColumn("hostname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhostname)
            Me.columnrcon_password = New Global.System.Data.DataColumn("rcon_password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrcon_password)
            Me.columnsv_password = New Global.System.Data.DataColumn("sv_password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_password)
            Me.columnmp_friendlyfire = New Global.System.Data.DataColumn("mp_friendlyfire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_friendlyfire)
            Me.columnmp_footsteps = New Global.System.Data.DataColumn("mp_footsteps", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_footsteps)
            Me.columnmp_autoteambalance = New Global.System.Data.DataColumn("mp_autoteambalance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_autoteambalance)
            Me.columnmp_autokick = New Global.System.Data.DataColumn("mp_autokick", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_autokick)
            Me.columnmp_flashlight = New Global.System.Data.DataColumn("mp_flashlight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_flashlight)
            Me.columnmp_tkpunish = New Global.System.Data.DataColumn("mp_tkpunish", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_tkpunish)
            Me.columnmp_forcecamera = New Global.System.Data.DataColumn("mp_forcecamera", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_forcecamera)
            Me.columnsv_alltalk = New Global.System.Data.DataColumn("sv_alltalk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_alltalk)
            Me.columnsv_pausable = New Global.System.Data.DataColumn("sv_pausable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_pausable)
            Me.columnsv_cheats = New Global.System.Data.DataColumn("sv_cheats", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_cheats)
            Me.columnsv_consistency = New Global.System.Data.DataColumn("sv_consistency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_consistency)
            Me.columnsv_allowupload = New Global.System.Data.DataColumn("sv_allowupload", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_allowupload)
            Me.columnsv_allowdownload = New Global.System.Data.DataColumn("sv_allowdownload", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_allowdownload)
            Me.columnsv_maxspeed = New Global.System.Data.DataColumn("sv_maxspeed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_maxspeed)
            Me.columnmp_limitteams = New Global.System.Data.DataColumn("mp_limitteams", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_limitteams)
            Me.columnmp_hostagepenalty = New Global.System.Data.DataColumn("mp_hostagepenalty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_hostagepenalty)
            Me.columnsv_voiceenable = New Global.System.Data.DataColumn("sv_voiceenable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_voiceenable)
            Me.columnmp_allowspectators = New Global.System.Data.DataColumn("mp_allowspectators", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_allowspectators)
            Me.columnmp_timelimit = New Global.System.Data.DataColumn("mp_timelimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_timelimit)
            Me.columnmp_chattime = New Global.System.Data.DataColumn("mp_chattime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_chattime)
            Me.columnsv_timeout = New Global.System.Data.DataColumn("sv_timeout", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_timeout)
            Me.columnmp_freezetime = New Global.System.Data.DataColumn("mp_freezetime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_freezetime)
            Me.columnmp_roundtime = New Global.System.Data.DataColumn("mp_roundtime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_roundtime)
            Me.columnmp_startmoney = New Global.System.Data.DataColumn("mp_startmoney", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_startmoney)
            Me.columnmp_c4timer = New Global.System.Data.DataColumn("mp_c4timer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_c4timer)
            Me.columnmp_fraglimit = New Global.System.Data.DataColumn("mp_fraglimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_fraglimit)
            Me.columnmp_maxrounds = New Global.System.Data.DataColumn("mp_maxrounds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_maxrounds)
            Me.columnmp_winlimit = New Global.System.Data.DataColumn("mp_winlimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_winlimit)
            Me.columnmp_spawnprotectiontime = New Global.System.Data.DataColumn("mp_spawnprotectiontime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_spawnprotectiontime)
            Me.columnsv_minrate = New Global.System.Data.DataColumn("sv_minrate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_minrate)
            Me.columnsv_maxrate = New Global.System.Data.DataColumn("sv_maxrate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_maxrate)
            Me.columndecalfrequency = New Global.System.Data.DataColumn("decalfrequency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndecalfrequency)
            Me.columnsv_maxupdaterate = New Global.System.Data.DataColumn("sv_maxupdaterate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_maxupdaterate)
            Me.columnsv_minupdaterate = New Global.System.Data.DataColumn("sv_minupdaterate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_minupdaterate)
            Me.columnlog = New Global.System.Data.DataColumn("log", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlog)
            Me.columnsv_logbans = New Global.System.Data.DataColumn("sv_logbans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_logbans)
            Me.columnsv_logecho = New Global.System.Data.DataColumn("sv_logecho", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_logecho)
            Me.columnsv_logfile = New Global.System.Data.DataColumn("sv_logfile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_logfile)
            Me.columnsv_log_onefile = New Global.System.Data.DataColumn("sv_log_onefile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_log_onefile)
            Me.columnsv_lan = New Global.System.Data.DataColumn("sv_lan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_lan)
            Me.columnsv_contact = New Global.System.Data.DataColumn("sv_contact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_contact)
            Me.columnmani = New Global.System.Data.DataColumn("mani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmani)
            Me.columnmani_quake = New Global.System.Data.DataColumn("mani_quake", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmani_quake)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnhostname.MaxLength = 100
            Me.columnrcon_password.MaxLength = 100
            Me.columnsv_password.MaxLength = 100
            Me.columnmp_friendlyfire.MaxLength = 100
            Me.columnmp_footsteps.MaxLength = 100
            Me.columnmp_autoteambalance.MaxLength = 100
            Me.columnmp_autokick.MaxLength = 100
            Me.columnmp_flashlight.MaxLength = 100
            Me.columnmp_tkpunish.MaxLength = 100
            Me.columnmp_forcecamera.MaxLength = 100
            Me.columnsv_alltalk.MaxLength = 100
            Me.columnsv_pausable.MaxLength = 100
            Me.columnsv_cheats.MaxLength = 100
            Me.columnsv_consistency.MaxLength = 100
            Me.columnsv_allowupload.MaxLength = 100
            Me.columnsv_allowdownload.MaxLength = 100
            Me.columnsv_maxspeed.MaxLength = 100
            Me.columnmp_limitteams.MaxLength = 100
            Me.columnmp_hostagepenalty.MaxLength = 100
            Me.columnsv_voiceenable.MaxLength = 100
            Me.columnmp_allowspectators.MaxLength = 100
            Me.columnmp_timelimit.MaxLength = 100
            Me.columnmp_chattime.MaxLength = 100
            Me.columnsv_timeout.MaxLength = 100
            Me.columnmp_freezetime.MaxLength = 100
            Me.columnmp_roundtime.MaxLength = 100
            Me.columnmp_startmoney.MaxLength = 100
            Me.columnmp_c4timer.MaxLength = 100
            Me.columnmp_fraglimit.MaxLength = 100
            Me.columnmp_maxrounds.MaxLength = 100
            Me.columnmp_winlimit.MaxLength = 100
            Me.columnmp_spawnprotectiontime.MaxLength = 100
            Me.columnsv_minrate.MaxLength = 100
            Me.columnsv_maxrate.MaxLength = 100
            Me.columndecalfrequency.MaxLength = 100
            Me.columnsv_maxupdaterate.MaxLength = 100
            Me.columnsv_minupdaterate.MaxLength = 100
            Me.columnlog.MaxLength = 100
            Me.columnsv_logbans.MaxLength = 100
            Me.columnsv_logecho.MaxLength = 100
            Me.columnsv_logfile.MaxLength = 100
            Me.columnsv_log_onefile.MaxLength = 100
            Me.columnsv_lan.MaxLength = 100
            Me.columnsv_contact.MaxLength = 100
            Me.columnmani.MaxLength = 100
            Me.columnmani_quake.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewcstrikeRow() As cstrikeRow
            Return CType(Me.NewRow,cstrikeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New cstrikeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(cstrikeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent cstrikeRowChanged(Me, New cstrikeRowChangeEvent(CType(e.Row,cstrikeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent cstrikeRowChanging(Me, New cstrikeRowChangeEvent(CType(e.Row,cstrikeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent cstrikeRowDeleted(Me, New cstrikeRowChangeEvent(CType(e.Row,cstrikeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent cstrikeRowDeleting(Me, New cstrikeRowChangeEvent(CType(e.Row,cstrikeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovecstrikeRow(ByVal row As cstrikeRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As cstrikeDataSet = New cstrikeDataSet()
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
            attribute2.FixedValue = "cstrikeDataTable"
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
    Partial Public Class cstrikeRow
        Inherits Global.System.Data.DataRow
        
        Private tablecstrike As cstrikeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecstrike = CType(Me.Table,cstrikeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablecstrike.idColumn),Integer)
            End Get
            Set
                Me(Me.tablecstrike.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hostname() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.hostnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hostname' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.hostnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rcon_password() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.rcon_passwordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rcon_password' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.rcon_passwordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_password() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.sv_passwordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_password' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.sv_passwordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_friendlyfire() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.mp_friendlyfireColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_friendlyfire' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.mp_friendlyfireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_footsteps() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.mp_footstepsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_footsteps' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.mp_footstepsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_autoteambalance() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.mp_autoteambalanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_autoteambalance' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.mp_autoteambalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_autokick() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.mp_autokickColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_autokick' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.mp_autokickColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_flashlight() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.mp_flashlightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_flashlight' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.mp_flashlightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_tkpunish() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.mp_tkpunishColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_tkpunish' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.mp_tkpunishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_forcecamera() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.mp_forcecameraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_forcecamera' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.mp_forcecameraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_alltalk() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.sv_alltalkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_alltalk' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.sv_alltalkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_pausable() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.sv_pausableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_pausable' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.sv_pausableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_cheats() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.sv_cheatsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_cheats' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.sv_cheatsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_consistency() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.sv_consistencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_consistency' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.sv_consistencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_allowupload() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.sv_allowuploadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_allowupload' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.sv_allowuploadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_allowdownload() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.sv_allowdownloadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_allowdownload' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.sv_allowdownloadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_maxspeed() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.sv_maxspeedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_maxspeed' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.sv_maxspeedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_limitteams() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.mp_limitteamsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_limitteams' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.mp_limitteamsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_hostagepenalty() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.mp_hostagepenaltyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_hostagepenalty' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.mp_hostagepenaltyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_voiceenable() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.sv_voiceenableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_voiceenable' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.sv_voiceenableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_allowspectators() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.mp_allowspectatorsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_allowspectators' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.mp_allowspectatorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_timelimit() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.mp_timelimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_timelimit' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.mp_timelimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_chattime() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.mp_chattimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_chattime' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.mp_chattimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_timeout() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.sv_timeoutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_timeout' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.sv_timeoutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_freezetime() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.mp_freezetimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_freezetime' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.mp_freezetimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_roundtime() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.mp_roundtimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_roundtime' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.mp_roundtimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_startmoney() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.mp_startmoneyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_startmoney' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.mp_startmoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_c4timer() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.mp_c4timerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_c4timer' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.mp_c4timerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_fraglimit() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.mp_fraglimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_fraglimit' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.mp_fraglimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_maxrounds() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.mp_maxroundsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_maxrounds' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.mp_maxroundsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_winlimit() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.mp_winlimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_winlimit' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.mp_winlimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_spawnprotectiontime() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.mp_spawnprotectiontimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_spawnprotectiontime' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.mp_spawnprotectiontimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_minrate() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.sv_minrateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_minrate' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.sv_minrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_maxrate() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.sv_maxrateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_maxrate' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.sv_maxrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property decalfrequency() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.decalfrequencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'decalfrequency' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.decalfrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_maxupdaterate() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.sv_maxupdaterateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_maxupdaterate' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.sv_maxupdaterateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_minupdaterate() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.sv_minupdaterateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_minupdaterate' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.sv_minupdaterateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property log() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.logColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'log' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.logColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_logbans() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.sv_logbansColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_logbans' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.sv_logbansColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_logecho() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.sv_logechoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_logecho' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.sv_logechoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_logfile() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.sv_logfileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_logfile' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.sv_logfileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_log_onefile() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.sv_log_onefileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_log_onefile' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.sv_log_onefileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_lan() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.sv_lanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_lan' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.sv_lanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_contact() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.sv_contactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_contact' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.sv_contactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mani() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.maniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mani' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.maniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mani_quake() As String
            Get
                Try 
                    Return CType(Me(Me.tablecstrike.mani_quakeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mani_quake' in table 'cstrike' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecstrike.mani_quakeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshostnameNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.hostnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethostnameNull()
            Me(Me.tablecstrike.hostnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrcon_passwordNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.rcon_passwordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrcon_passwordNull()
            Me(Me.tablecstrike.rcon_passwordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_passwordNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.sv_passwordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_passwordNull()
            Me(Me.tablecstrike.sv_passwordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_friendlyfireNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.mp_friendlyfireColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_friendlyfireNull()
            Me(Me.tablecstrike.mp_friendlyfireColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_footstepsNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.mp_footstepsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_footstepsNull()
            Me(Me.tablecstrike.mp_footstepsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_autoteambalanceNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.mp_autoteambalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_autoteambalanceNull()
            Me(Me.tablecstrike.mp_autoteambalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_autokickNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.mp_autokickColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_autokickNull()
            Me(Me.tablecstrike.mp_autokickColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_flashlightNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.mp_flashlightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_flashlightNull()
            Me(Me.tablecstrike.mp_flashlightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_tkpunishNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.mp_tkpunishColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_tkpunishNull()
            Me(Me.tablecstrike.mp_tkpunishColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_forcecameraNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.mp_forcecameraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_forcecameraNull()
            Me(Me.tablecstrike.mp_forcecameraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_alltalkNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.sv_alltalkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_alltalkNull()
            Me(Me.tablecstrike.sv_alltalkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_pausableNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.sv_pausableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_pausableNull()
            Me(Me.tablecstrike.sv_pausableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_cheatsNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.sv_cheatsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_cheatsNull()
            Me(Me.tablecstrike.sv_cheatsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_consistencyNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.sv_consistencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_consistencyNull()
            Me(Me.tablecstrike.sv_consistencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_allowuploadNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.sv_allowuploadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_allowuploadNull()
            Me(Me.tablecstrike.sv_allowuploadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_allowdownloadNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.sv_allowdownloadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_allowdownloadNull()
            Me(Me.tablecstrike.sv_allowdownloadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_maxspeedNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.sv_maxspeedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_maxspeedNull()
            Me(Me.tablecstrike.sv_maxspeedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_limitteamsNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.mp_limitteamsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_limitteamsNull()
            Me(Me.tablecstrike.mp_limitteamsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_hostagepenaltyNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.mp_hostagepenaltyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_hostagepenaltyNull()
            Me(Me.tablecstrike.mp_hostagepenaltyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_voiceenableNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.sv_voiceenableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_voiceenableNull()
            Me(Me.tablecstrike.sv_voiceenableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_allowspectatorsNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.mp_allowspectatorsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_allowspectatorsNull()
            Me(Me.tablecstrike.mp_allowspectatorsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_timelimitNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.mp_timelimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_timelimitNull()
            Me(Me.tablecstrike.mp_timelimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_chattimeNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.mp_chattimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_chattimeNull()
            Me(Me.tablecstrike.mp_chattimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_timeoutNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.sv_timeoutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_timeoutNull()
            Me(Me.tablecstrike.sv_timeoutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_freezetimeNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.mp_freezetimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_freezetimeNull()
            Me(Me.tablecstrike.mp_freezetimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_roundtimeNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.mp_roundtimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_roundtimeNull()
            Me(Me.tablecstrike.mp_roundtimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_startmoneyNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.mp_startmoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_startmoneyNull()
            Me(Me.tablecstrike.mp_startmoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_c4timerNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.mp_c4timerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_c4timerNull()
            Me(Me.tablecstrike.mp_c4timerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_fraglimitNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.mp_fraglimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_fraglimitNull()
            Me(Me.tablecstrike.mp_fraglimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_maxroundsNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.mp_maxroundsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_maxroundsNull()
            Me(Me.tablecstrike.mp_maxroundsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_winlimitNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.mp_winlimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_winlimitNull()
            Me(Me.tablecstrike.mp_winlimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_spawnprotectiontimeNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.mp_spawnprotectiontimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_spawnprotectiontimeNull()
            Me(Me.tablecstrike.mp_spawnprotectiontimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_minrateNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.sv_minrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_minrateNull()
            Me(Me.tablecstrike.sv_minrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_maxrateNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.sv_maxrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_maxrateNull()
            Me(Me.tablecstrike.sv_maxrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdecalfrequencyNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.decalfrequencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdecalfrequencyNull()
            Me(Me.tablecstrike.decalfrequencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_maxupdaterateNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.sv_maxupdaterateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_maxupdaterateNull()
            Me(Me.tablecstrike.sv_maxupdaterateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_minupdaterateNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.sv_minupdaterateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_minupdaterateNull()
            Me(Me.tablecstrike.sv_minupdaterateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslogNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.logColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlogNull()
            Me(Me.tablecstrike.logColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_logbansNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.sv_logbansColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_logbansNull()
            Me(Me.tablecstrike.sv_logbansColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_logechoNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.sv_logechoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_logechoNull()
            Me(Me.tablecstrike.sv_logechoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_logfileNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.sv_logfileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_logfileNull()
            Me(Me.tablecstrike.sv_logfileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_log_onefileNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.sv_log_onefileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_log_onefileNull()
            Me(Me.tablecstrike.sv_log_onefileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_lanNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.sv_lanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_lanNull()
            Me(Me.tablecstrike.sv_lanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_contactNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.sv_contactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_contactNull()
            Me(Me.tablecstrike.sv_contactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmaniNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.maniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmaniNull()
            Me(Me.tablecstrike.maniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismani_quakeNull() As Boolean
            Return Me.IsNull(Me.tablecstrike.mani_quakeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmani_quakeNull()
            Me(Me.tablecstrike.mani_quakeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class cstrikeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As cstrikeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As cstrikeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As cstrikeRow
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
