Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dodsDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dodsDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabledods As dodsDataTable
    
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
            If (Not (ds.Tables("dods"))  Is  Nothing) Then
                MyBase.Tables.Add(New dodsDataTable(ds.Tables("dods")))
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
    Public ReadOnly Property dods() As dodsDataTable
        Get
            Return Me.tabledods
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
        Dim cln As dodsDataSet = CType(MyBase.Clone,dodsDataSet)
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
            If (Not (ds.Tables("dods"))  Is  Nothing) Then
                MyBase.Tables.Add(New dodsDataTable(ds.Tables("dods")))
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
        Me.tabledods = CType(MyBase.Tables("dods"),dodsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledods)  Is  Nothing) Then
                Me.tabledods.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dodsDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dodsDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledods = New dodsDataTable()
        MyBase.Tables.Add(Me.tabledods)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedods() As Boolean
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
        Dim ds As dodsDataSet = New dodsDataSet()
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
    
    Public Delegate Sub dodsRowChangeEventHandler(ByVal sender As Object, ByVal e As dodsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dodsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dodsRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnhostname As Global.System.Data.DataColumn
        
        Private columnmp_allowrandomclass As Global.System.Data.DataColumn
        
        Private columnmp_allowspectators As Global.System.Data.DataColumn
        
        Private columnmp_autocrosshair As Global.System.Data.DataColumn
        
        Private columnmp_autokick As Global.System.Data.DataColumn
        
        Private columnmp_cancelwarmup As Global.System.Data.DataColumn
        
        Private columnmp_decals As Global.System.Data.DataColumn
        
        Private columnmp_defaultteam As Global.System.Data.DataColumn
        
        Private columnmp_falldamage As Global.System.Data.DataColumn
        
        Private columnmp_flashlight As Global.System.Data.DataColumn
        
        Private columnmp_footsteps As Global.System.Data.DataColumn
        
        Private columnmp_forcecamera As Global.System.Data.DataColumn
        
        Private columnmp_forcerespawn As Global.System.Data.DataColumn
        
        Private columnmp_fraglimit As Global.System.Data.DataColumn
        
        Private columnmp_friendlyfire As Global.System.Data.DataColumn
        
        Private columnmp_limit_allies_assault As Global.System.Data.DataColumn
        
        Private columnmp_limit_allies_mg As Global.System.Data.DataColumn
        
        Private columnmp_limit_allies_rifleman As Global.System.Data.DataColumn
        
        Private columnmp_limit_allies_rocket As Global.System.Data.DataColumn
        
        Private columnmp_limit_allies_sniper As Global.System.Data.DataColumn
        
        Private columnmp_limit_allies_support As Global.System.Data.DataColumn
        
        Private columnmp_limit_axis_assault As Global.System.Data.DataColumn
        
        Private columnmp_limit_axis_mg As Global.System.Data.DataColumn
        
        Private columnmp_limit_axis_rifleman As Global.System.Data.DataColumn
        
        Private columnmp_limit_axis_rocket As Global.System.Data.DataColumn
        
        Private columnmp_limit_axis_sniper As Global.System.Data.DataColumn
        
        Private columnmp_limit_axis_support As Global.System.Data.DataColumn
        
        Private columnmp_limitteams As Global.System.Data.DataColumn
        
        Private columnmp_timelimit As Global.System.Data.DataColumn
        
        Private columnmp_weaponstay As Global.System.Data.DataColumn
        
        Private columnlog As Global.System.Data.DataColumn
        
        Private columnsv_logfile As Global.System.Data.DataColumn
        
        Private columnsv_logbans As Global.System.Data.DataColumn
        
        Private columnsv_logecho As Global.System.Data.DataColumn
        
        Private columnsv_log_onefile As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dods"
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
        Public ReadOnly Property mp_allowrandomclassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_allowrandomclass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_allowspectatorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_allowspectators
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_autocrosshairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_autocrosshair
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_autokickColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_autokick
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_cancelwarmupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_cancelwarmup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_decalsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_decals
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_defaultteamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_defaultteam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_falldamageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_falldamage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_flashlightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_flashlight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_footstepsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_footsteps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_forcecameraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_forcecamera
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_forcerespawnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_forcerespawn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_fraglimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_fraglimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_friendlyfireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_friendlyfire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_limit_allies_assaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_limit_allies_assault
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_limit_allies_mgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_limit_allies_mg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_limit_allies_riflemanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_limit_allies_rifleman
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_limit_allies_rocketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_limit_allies_rocket
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_limit_allies_sniperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_limit_allies_sniper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_limit_allies_supportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_limit_allies_support
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_limit_axis_assaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_limit_axis_assault
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_limit_axis_mgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_limit_axis_mg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_limit_axis_riflemanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_limit_axis_rifleman
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_limit_axis_rocketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_limit_axis_rocket
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_limit_axis_sniperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_limit_axis_sniper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_limit_axis_supportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_limit_axis_support
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_limitteamsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_limitteams
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_timelimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_timelimit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mp_weaponstayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmp_weaponstay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property logColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlog
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sv_logfileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_logfile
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
        Public ReadOnly Property sv_log_onefileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsv_log_onefile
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dodsRow
            Get
                Return CType(Me.Rows(index),dodsRow)
            End Get
        End Property
        
        Public Event dodsRowChanging As dodsRowChangeEventHandler
        
        Public Event dodsRowChanged As dodsRowChangeEventHandler
        
        Public Event dodsRowDeleting As dodsRowChangeEventHandler
        
        Public Event dodsRowDeleted As dodsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddodsRow(ByVal row As dodsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddodsRow( _
                    ByVal hostname As String,  _
                    ByVal mp_allowrandomclass As String,  _
                    ByVal mp_allowspectators As String,  _
                    ByVal mp_autocrosshair As String,  _
                    ByVal mp_autokick As String,  _
                    ByVal mp_cancelwarmup As String,  _
                    ByVal mp_decals As String,  _
                    ByVal mp_defaultteam As String,  _
                    ByVal mp_falldamage As String,  _
                    ByVal mp_flashlight As String,  _
                    ByVal mp_footsteps As String,  _
                    ByVal mp_forcecamera As String,  _
                    ByVal mp_forcerespawn As String,  _
                    ByVal mp_fraglimit As String,  _
                    ByVal mp_friendlyfire As String,  _
                    ByVal mp_limit_allies_assault As String,  _
                    ByVal mp_limit_allies_mg As String,  _
                    ByVal mp_limit_allies_rifleman As String,  _
                    ByVal mp_limit_allies_rocket As String,  _
                    ByVal mp_limit_allies_sniper As String,  _
                    ByVal mp_limit_allies_support As String,  _
                    ByVal mp_limit_axis_assault As String,  _
                    ByVal mp_limit_axis_mg As String,  _
                    ByVal mp_limit_axis_rifleman As String,  _
                    ByVal mp_limit_axis_rocket As String,  _
                    ByVal mp_limit_axis_sniper As String,  _
                    ByVal mp_limit_axis_support As String,  _
                    ByVal mp_limitteams As String,  _
                    ByVal mp_timelimit As String,  _
                    ByVal mp_weaponstay As String,  _
                    ByVal log As String,  _
                    ByVal sv_logfile As String,  _
                    ByVal sv_logbans As String,  _
                    ByVal sv_logecho As String,  _
                    ByVal sv_log_onefile As String) As dodsRow
            Dim rowdodsRow As dodsRow = CType(Me.NewRow,dodsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, hostname, mp_allowrandomclass, mp_allowspectators, mp_autocrosshair, mp_autokick, mp_cancelwarmup, mp_decals, mp_defaultteam, mp_falldamage, mp_flashlight, mp_footsteps, mp_forcecamera, mp_forcerespawn, mp_fraglimit, mp_friendlyfire, mp_limit_allies_assault, mp_limit_allies_mg, mp_limit_allies_rifleman, mp_limit_allies_rocket, mp_limit_allies_sniper, mp_limit_allies_support, mp_limit_axis_assault, mp_limit_axis_mg, mp_limit_axis_rifleman, mp_limit_axis_rocket, mp_limit_axis_sniper, mp_limit_axis_support, mp_limitteams, mp_timelimit, mp_weaponstay, log, sv_logfile, sv_logbans, sv_logecho, sv_log_onefile}
            rowdodsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdodsRow)
            Return rowdodsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As dodsRow
            Return CType(Me.Rows.Find(New Object() {id}),dodsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dodsDataTable = CType(MyBase.Clone,dodsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dodsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnhostname = MyBase.Columns("hostname")
            Me.columnmp_allowrandomclass = MyBase.Columns("mp_allowrandomclass")
            Me.columnmp_allowspectators = MyBase.Columns("mp_allowspectators")
            Me.columnmp_autocrosshair = MyBase.Columns("mp_autocrosshair")
            Me.columnmp_autokick = MyBase.Columns("mp_autokick")
            Me.columnmp_cancelwarmup = MyBase.Columns("mp_cancelwarmup")
            Me.columnmp_decals = MyBase.Columns("mp_decals")
            Me.columnmp_defaultteam = MyBase.Columns("mp_defaultteam")
            Me.columnmp_falldamage = MyBase.Columns("mp_falldamage")
            Me.columnmp_flashlight = MyBase.Columns("mp_flashlight")
            Me.columnmp_footsteps = MyBase.Columns("mp_footsteps")
            Me.columnmp_forcecamera = MyBase.Columns("mp_forcecamera")
            Me.columnmp_forcerespawn = MyBase.Columns("mp_forcerespawn")
            Me.columnmp_fraglimit = MyBase.Columns("mp_fraglimit")
            Me.columnmp_friendlyfire = MyBase.Columns("mp_friendlyfire")
            Me.columnmp_limit_allies_assault = MyBase.Columns("mp_limit_allies_assault")
            Me.columnmp_limit_allies_mg = MyBase.Columns("mp_limit_allies_mg")
            Me.columnmp_limit_allies_rifleman = MyBase.Columns("mp_limit_allies_rifleman")
            Me.columnmp_limit_allies_rocket = MyBase.Columns("mp_limit_allies_rocket")
            Me.columnmp_limit_allies_sniper = MyBase.Columns("mp_limit_allies_sniper")
            Me.columnmp_limit_allies_support = MyBase.Columns("mp_limit_allies_support")
            Me.columnmp_limit_axis_assault = MyBase.Columns("mp_limit_axis_assault")
            Me.columnmp_limit_axis_mg = MyBase.Columns("mp_limit_axis_mg")
            Me.columnmp_limit_axis_rifleman = MyBase.Columns("mp_limit_axis_rifleman")
            Me.columnmp_limit_axis_rocket = MyBase.Columns("mp_limit_axis_rocket")
            Me.columnmp_limit_axis_sniper = MyBase.Columns("mp_limit_axis_sniper")
            Me.columnmp_limit_axis_support = MyBase.Columns("mp_limit_axis_support")
            Me.columnmp_limitteams = MyBase.Columns("mp_limitteams")
            Me.columnmp_timelimit = MyBase.Columns("mp_timelimit")
            Me.columnmp_weaponstay = MyBase.Columns("mp_weaponstay")
            Me.columnlog = MyBase.Columns("log")
            Me.columnsv_logfile = MyBase.Columns("sv_logfile")
            Me.columnsv_logbans = MyBase.Columns("sv_logbans")
            Me.columnsv_logecho = MyBase.Columns("sv_logecho")
            Me.columnsv_log_onefile = MyBase.Columns("sv_log_onefile")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnhostname = New Global.System.Data.DataColumn("hostname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhostname)
            Me.columnmp_allowrandomclass = New Global.System.Data.DataColumn("mp_allowrandomclass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_allowrandomclass)
            Me.columnmp_allowspectators = New Global.System.Data.DataColumn("mp_allowspectators", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_allowspectators)
            Me.columnmp_autocrosshair = New Global.System.Data.DataColumn("mp_autocrosshair", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_autocrosshair)
            Me.columnmp_autokick = New Global.System.Data.DataColumn("mp_autokick", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_autokick)
            Me.columnmp_cancelwarmup = New Global.System.Data.DataColumn("mp_cancelwarmup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_cancelwarmup)
            Me.columnmp_decals = New Global.System.Data.DataColumn("mp_decals", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_decals)
            Me.columnmp_defaultteam = New Global.System.Data.DataColumn("mp_defaultteam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_defaultteam)
            Me.columnmp_falldamage = New Global.System.Data.DataColumn("mp_falldamage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_falldamage)
            Me.columnmp_flashlight = New Global.System.Data.DataColumn("mp_flashlight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_flashlight)
            Me.columnmp_footsteps = New Global.System.Data.DataColumn("mp_footsteps", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_footsteps)
            Me.columnmp_forcecamera = New Global.System.Data.DataColumn("mp_forcecamera", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_forcecamera)
            Me.columnmp_forcerespawn = New Global.System.Data.DataColumn("mp_forcerespawn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_forcerespawn)
            Me.columnmp_fraglimit = New Global.System.Data.DataColumn("mp_fraglimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_fraglimit)
            Me.columnmp_friendlyfire = New Global.System.Data.DataColumn("mp_friendlyfire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_friendlyfire)
            Me.columnmp_limit_allies_assault = New Global.System.Data.DataColumn("mp_limit_allies_assault", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_limit_allies_assault)
            Me.columnmp_limit_allies_mg = New Global.System.Data.DataColumn("mp_limit_allies_mg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_limit_allies_mg)
            Me.columnmp_limit_allies_rifleman = New Global.System.Data.DataColumn("mp_limit_allies_rifleman", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_limit_allies_rifleman)
            Me.columnmp_limit_allies_rocket = New Global.System.Data.DataColumn("mp_limit_allies_rocket", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_limit_allies_rocket)
            Me.columnmp_limit_allies_sniper = New Global.System.Data.DataColumn("mp_limit_allies_sniper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_limit_allies_sniper)
            Me.columnmp_limit_allies_support = New Global.System.Data.DataColumn("mp_limit_allies_support", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_limit_allies_support)
            Me.columnmp_limit_axis_assault = New Global.System.Data.DataColumn("mp_limit_axis_assault", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_limit_axis_assault)
            Me.columnmp_limit_axis_mg = New Global.System.Data.DataColumn("mp_limit_axis_mg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_limit_axis_mg)
            Me.columnmp_limit_axis_rifleman = New Global.System.Data.DataColumn("mp_limit_axis_rifleman", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_limit_axis_rifleman)
            Me.columnmp_limit_axis_rocket = New Global.System.Data.DataColumn("mp_limit_axis_rocket", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_limit_axis_rocket)
            Me.columnmp_limit_axis_sniper = New Global.System.Data.DataColumn("mp_limit_axis_sniper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_limit_axis_sniper)
            Me.columnmp_limit_axis_support = New Global.System.Data.DataColumn("mp_limit_axis_support", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_limit_axis_support)
            Me.columnmp_limitteams = New Global.System.Data.DataColumn("mp_limitteams", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_limitteams)
            Me.columnmp_timelimit = New Global.System.Data.DataColumn("mp_timelimit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_timelimit)
            Me.columnmp_weaponstay = New Global.System.Data.DataColumn("mp_weaponstay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmp_weaponstay)
            Me.columnlog = New Global.System.Data.DataColumn("log", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlog)
            Me.columnsv_logfile = New Global.System.Data.DataColumn("sv_logfile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_logfile)
            Me.columnsv_logbans = New Global.System.Data.DataColumn("sv_logbans", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_logbans)
            Me.columnsv_logecho = New Global.System.Data.DataColumn("sv_logecho", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_logecho)
            Me.columnsv_log_onefile = New Global.System.Data.DataColumn("sv_log_onefile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsv_log_onefile)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnid.Unique = true
            Me.columnhostname.MaxLength = 100
            Me.columnmp_allowrandomclass.MaxLength = 100
            Me.columnmp_allowspectators.MaxLength = 100
            Me.columnmp_autocrosshair.MaxLength = 100
            Me.columnmp_autokick.MaxLength = 100
            Me.columnmp_cancelwarmup.MaxLength = 100
            Me.columnmp_decals.MaxLength = 100
            Me.columnmp_defaultteam.MaxLength = 100
            Me.columnmp_falldamage.MaxLength = 100
            Me.columnmp_flashlight.MaxLength = 100
            Me.columnmp_footsteps.MaxLength = 100
            Me.columnmp_forcecamera.MaxLength = 100
            Me.columnmp_forcerespawn.MaxLength = 100
            Me.columnmp_fraglimit.MaxLength = 100
            Me.columnmp_friendlyfire.MaxLength = 100
            Me.columnmp_limit_allies_assault.MaxLength = 100
            Me.columnmp_limit_allies_mg.MaxLength = 100
            Me.columnmp_limit_allies_rifleman.MaxLength = 100
            Me.columnmp_limit_allies_rocket.MaxLength = 100
            Me.columnmp_limit_allies_sniper.MaxLength = 100
            Me.columnmp_limit_allies_support.MaxLength = 100
            Me.columnmp_limit_axis_assault.MaxLength = 100
            Me.columnmp_limit_axis_mg.MaxLength = 100
            Me.columnmp_limit_axis_rifleman.MaxLength = 100
            Me.columnmp_limit_axis_rocket.MaxLength = 100
            Me.columnmp_limit_axis_sniper.MaxLength = 100
            Me.columnmp_limit_axis_support.MaxLength = 100
            Me.columnmp_limitteams.MaxLength = 100
            Me.columnmp_timelimit.MaxLength = 100
            Me.columnmp_weaponstay.MaxLength = 100
            Me.columnlog.MaxLength = 100
            Me.columnsv_logfile.MaxLength = 100
            Me.columnsv_logbans.MaxLength = 100
            Me.columnsv_logecho.MaxLength = 100
            Me.columnsv_log_onefile.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdodsRow() As dodsRow
            Return CType(Me.NewRow,dodsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dodsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dodsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dodsRowChanged(Me, New dodsRowChangeEvent(CType(e.Row,dodsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dodsRowChanging(Me, New dodsRowChangeEvent(CType(e.Row,dodsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dodsRowDeleted(Me, New dodsRowChangeEvent(CType(e.Row,dodsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dodsRowDeleting(Me, New dodsRowChangeEvent(CType(e.Row,dodsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedodsRow(ByVal row As dodsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dodsDataSet = New dodsDataSet()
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
            attribute2.FixedValue = "dodsDataTable"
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
    Public Class dodsRow
        Inherits Global.System.Data.DataRow
        
        Private tabledods As dodsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledods = CType(Me.Table,dodsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tabledods.idColumn),Integer)
            End Get
            Set
                Me(Me.tabledods.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hostname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.hostnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hostname' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.hostnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_allowrandomclass() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_allowrandomclassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_allowrandomclass' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_allowrandomclassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_allowspectators() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_allowspectatorsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_allowspectators' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_allowspectatorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_autocrosshair() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_autocrosshairColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_autocrosshair' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_autocrosshairColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_autokick() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_autokickColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_autokick' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_autokickColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_cancelwarmup() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_cancelwarmupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_cancelwarmup' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_cancelwarmupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_decals() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_decalsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_decals' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_decalsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_defaultteam() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_defaultteamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_defaultteam' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_defaultteamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_falldamage() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_falldamageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_falldamage' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_falldamageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_flashlight() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_flashlightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_flashlight' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_flashlightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_footsteps() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_footstepsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_footsteps' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_footstepsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_forcecamera() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_forcecameraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_forcecamera' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_forcecameraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_forcerespawn() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_forcerespawnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_forcerespawn' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_forcerespawnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_fraglimit() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_fraglimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_fraglimit' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_fraglimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_friendlyfire() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_friendlyfireColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_friendlyfire' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_friendlyfireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_limit_allies_assault() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_limit_allies_assaultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_limit_allies_assault' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_limit_allies_assaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_limit_allies_mg() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_limit_allies_mgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_limit_allies_mg' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_limit_allies_mgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_limit_allies_rifleman() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_limit_allies_riflemanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_limit_allies_rifleman' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_limit_allies_riflemanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_limit_allies_rocket() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_limit_allies_rocketColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_limit_allies_rocket' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_limit_allies_rocketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_limit_allies_sniper() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_limit_allies_sniperColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_limit_allies_sniper' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_limit_allies_sniperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_limit_allies_support() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_limit_allies_supportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_limit_allies_support' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_limit_allies_supportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_limit_axis_assault() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_limit_axis_assaultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_limit_axis_assault' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_limit_axis_assaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_limit_axis_mg() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_limit_axis_mgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_limit_axis_mg' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_limit_axis_mgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_limit_axis_rifleman() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_limit_axis_riflemanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_limit_axis_rifleman' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_limit_axis_riflemanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_limit_axis_rocket() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_limit_axis_rocketColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_limit_axis_rocket' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_limit_axis_rocketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_limit_axis_sniper() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_limit_axis_sniperColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_limit_axis_sniper' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_limit_axis_sniperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_limit_axis_support() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_limit_axis_supportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_limit_axis_support' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_limit_axis_supportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_limitteams() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_limitteamsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_limitteams' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_limitteamsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_timelimit() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_timelimitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_timelimit' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_timelimitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mp_weaponstay() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.mp_weaponstayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mp_weaponstay' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.mp_weaponstayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property log() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.logColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'log' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.logColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_logfile() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.sv_logfileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_logfile' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.sv_logfileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_logbans() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.sv_logbansColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_logbans' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.sv_logbansColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_logecho() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.sv_logechoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_logecho' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.sv_logechoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sv_log_onefile() As String
            Get
                Try 
                    Return CType(Me(Me.tabledods.sv_log_onefileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sv_log_onefile' in table 'dods' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledods.sv_log_onefileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshostnameNull() As Boolean
            Return Me.IsNull(Me.tabledods.hostnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethostnameNull()
            Me(Me.tabledods.hostnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_allowrandomclassNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_allowrandomclassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_allowrandomclassNull()
            Me(Me.tabledods.mp_allowrandomclassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_allowspectatorsNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_allowspectatorsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_allowspectatorsNull()
            Me(Me.tabledods.mp_allowspectatorsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_autocrosshairNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_autocrosshairColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_autocrosshairNull()
            Me(Me.tabledods.mp_autocrosshairColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_autokickNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_autokickColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_autokickNull()
            Me(Me.tabledods.mp_autokickColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_cancelwarmupNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_cancelwarmupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_cancelwarmupNull()
            Me(Me.tabledods.mp_cancelwarmupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_decalsNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_decalsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_decalsNull()
            Me(Me.tabledods.mp_decalsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_defaultteamNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_defaultteamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_defaultteamNull()
            Me(Me.tabledods.mp_defaultteamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_falldamageNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_falldamageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_falldamageNull()
            Me(Me.tabledods.mp_falldamageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_flashlightNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_flashlightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_flashlightNull()
            Me(Me.tabledods.mp_flashlightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_footstepsNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_footstepsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_footstepsNull()
            Me(Me.tabledods.mp_footstepsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_forcecameraNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_forcecameraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_forcecameraNull()
            Me(Me.tabledods.mp_forcecameraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_forcerespawnNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_forcerespawnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_forcerespawnNull()
            Me(Me.tabledods.mp_forcerespawnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_fraglimitNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_fraglimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_fraglimitNull()
            Me(Me.tabledods.mp_fraglimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_friendlyfireNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_friendlyfireColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_friendlyfireNull()
            Me(Me.tabledods.mp_friendlyfireColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_limit_allies_assaultNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_limit_allies_assaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_limit_allies_assaultNull()
            Me(Me.tabledods.mp_limit_allies_assaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_limit_allies_mgNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_limit_allies_mgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_limit_allies_mgNull()
            Me(Me.tabledods.mp_limit_allies_mgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_limit_allies_riflemanNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_limit_allies_riflemanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_limit_allies_riflemanNull()
            Me(Me.tabledods.mp_limit_allies_riflemanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_limit_allies_rocketNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_limit_allies_rocketColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_limit_allies_rocketNull()
            Me(Me.tabledods.mp_limit_allies_rocketColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_limit_allies_sniperNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_limit_allies_sniperColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_limit_allies_sniperNull()
            Me(Me.tabledods.mp_limit_allies_sniperColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_limit_allies_supportNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_limit_allies_supportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_limit_allies_supportNull()
            Me(Me.tabledods.mp_limit_allies_supportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_limit_axis_assaultNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_limit_axis_assaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_limit_axis_assaultNull()
            Me(Me.tabledods.mp_limit_axis_assaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_limit_axis_mgNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_limit_axis_mgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_limit_axis_mgNull()
            Me(Me.tabledods.mp_limit_axis_mgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_limit_axis_riflemanNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_limit_axis_riflemanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_limit_axis_riflemanNull()
            Me(Me.tabledods.mp_limit_axis_riflemanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_limit_axis_rocketNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_limit_axis_rocketColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_limit_axis_rocketNull()
            Me(Me.tabledods.mp_limit_axis_rocketColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_limit_axis_sniperNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_limit_axis_sniperColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_limit_axis_sniperNull()
            Me(Me.tabledods.mp_limit_axis_sniperColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_limit_axis_supportNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_limit_axis_supportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_limit_axis_supportNull()
            Me(Me.tabledods.mp_limit_axis_supportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_limitteamsNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_limitteamsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_limitteamsNull()
            Me(Me.tabledods.mp_limitteamsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_timelimitNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_timelimitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_timelimitNull()
            Me(Me.tabledods.mp_timelimitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismp_weaponstayNull() As Boolean
            Return Me.IsNull(Me.tabledods.mp_weaponstayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmp_weaponstayNull()
            Me(Me.tabledods.mp_weaponstayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslogNull() As Boolean
            Return Me.IsNull(Me.tabledods.logColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlogNull()
            Me(Me.tabledods.logColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_logfileNull() As Boolean
            Return Me.IsNull(Me.tabledods.sv_logfileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_logfileNull()
            Me(Me.tabledods.sv_logfileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_logbansNull() As Boolean
            Return Me.IsNull(Me.tabledods.sv_logbansColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_logbansNull()
            Me(Me.tabledods.sv_logbansColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_logechoNull() As Boolean
            Return Me.IsNull(Me.tabledods.sv_logechoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_logechoNull()
            Me(Me.tabledods.sv_logechoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issv_log_onefileNull() As Boolean
            Return Me.IsNull(Me.tabledods.sv_log_onefileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsv_log_onefileNull()
            Me(Me.tabledods.sv_log_onefileColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dodsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dodsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As dodsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As dodsRow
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
