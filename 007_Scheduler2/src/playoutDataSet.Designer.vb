Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("playoutDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class playoutDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAudio As AudioDataTable
    
    Private tableButtonBoxDetails As ButtonBoxDetailsDataTable
    
    Private tableButtonBoxNames As ButtonBoxNamesDataTable
    
    Private tableCatagories As CatagoriesDataTable
    
    Private tableGenres As GenresDataTable
    
    Private tablePlaylist As PlaylistDataTable
    
    Private tableSchedulerClock As SchedulerClockDataTable
    
    Private tableSchedulerClockAssignment As SchedulerClockAssignmentDataTable
    
    Private tableSchedulerClockList As SchedulerClockListDataTable
    
    Private tableUsers As UsersDataTable
    
    Private tableCollections As CollectionsDataTable
    
    Private tableAuditTransactions As AuditTransactionsDataTable
    
    Private tableEventsTable As EventsTableDataTable
    
    Private tableEventsUserDef As EventsUserDefDataTable
    
    Private tableImportMetadataOverride As ImportMetadataOverrideDataTable
    
    Private tableStackDetails As StackDetailsDataTable
    
    Private tableStackNames As StackNamesDataTable
    
    Private tableRelatedArtists As RelatedArtistsDataTable
    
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
            If (Not (ds.Tables("Audio")) Is Nothing) Then
                MyBase.Tables.Add(New AudioDataTable(ds.Tables("Audio")))
            End If
            If (Not (ds.Tables("ButtonBoxDetails")) Is Nothing) Then
                MyBase.Tables.Add(New ButtonBoxDetailsDataTable(ds.Tables("ButtonBoxDetails")))
            End If
            If (Not (ds.Tables("ButtonBoxNames")) Is Nothing) Then
                MyBase.Tables.Add(New ButtonBoxNamesDataTable(ds.Tables("ButtonBoxNames")))
            End If
            If (Not (ds.Tables("Catagories")) Is Nothing) Then
                MyBase.Tables.Add(New CatagoriesDataTable(ds.Tables("Catagories")))
            End If
            If (Not (ds.Tables("Genres")) Is Nothing) Then
                MyBase.Tables.Add(New GenresDataTable(ds.Tables("Genres")))
            End If
            If (Not (ds.Tables("Playlist")) Is Nothing) Then
                MyBase.Tables.Add(New PlaylistDataTable(ds.Tables("Playlist")))
            End If
            If (Not (ds.Tables("SchedulerClock")) Is Nothing) Then
                MyBase.Tables.Add(New SchedulerClockDataTable(ds.Tables("SchedulerClock")))
            End If
            If (Not (ds.Tables("SchedulerClockAssignment")) Is Nothing) Then
                MyBase.Tables.Add(New SchedulerClockAssignmentDataTable(ds.Tables("SchedulerClockAssignment")))
            End If
            If (Not (ds.Tables("SchedulerClockList")) Is Nothing) Then
                MyBase.Tables.Add(New SchedulerClockListDataTable(ds.Tables("SchedulerClockList")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                MyBase.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            If (Not (ds.Tables("Collections")) Is Nothing) Then
                MyBase.Tables.Add(New CollectionsDataTable(ds.Tables("Collections")))
            End If
            If (Not (ds.Tables("AuditTransactions")) Is Nothing) Then
                MyBase.Tables.Add(New AuditTransactionsDataTable(ds.Tables("AuditTransactions")))
            End If
            If (Not (ds.Tables("EventsTable")) Is Nothing) Then
                MyBase.Tables.Add(New EventsTableDataTable(ds.Tables("EventsTable")))
            End If
            If (Not (ds.Tables("EventsUserDef")) Is Nothing) Then
                MyBase.Tables.Add(New EventsUserDefDataTable(ds.Tables("EventsUserDef")))
            End If
            If (Not (ds.Tables("ImportMetadataOverride")) Is Nothing) Then
                MyBase.Tables.Add(New ImportMetadataOverrideDataTable(ds.Tables("ImportMetadataOverride")))
            End If
            If (Not (ds.Tables("StackDetails")) Is Nothing) Then
                MyBase.Tables.Add(New StackDetailsDataTable(ds.Tables("StackDetails")))
            End If
            If (Not (ds.Tables("StackNames")) Is Nothing) Then
                MyBase.Tables.Add(New StackNamesDataTable(ds.Tables("StackNames")))
            End If
            If (Not (ds.Tables("RelatedArtists")) Is Nothing) Then
                MyBase.Tables.Add(New RelatedArtistsDataTable(ds.Tables("RelatedArtists")))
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
    Public ReadOnly Property Audio() As AudioDataTable
        Get
            Return Me.tableAudio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ButtonBoxDetails() As ButtonBoxDetailsDataTable
        Get
            Return Me.tableButtonBoxDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ButtonBoxNames() As ButtonBoxNamesDataTable
        Get
            Return Me.tableButtonBoxNames
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Catagories() As CatagoriesDataTable
        Get
            Return Me.tableCatagories
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Genres() As GenresDataTable
        Get
            Return Me.tableGenres
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Playlist() As PlaylistDataTable
        Get
            Return Me.tablePlaylist
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SchedulerClock() As SchedulerClockDataTable
        Get
            Return Me.tableSchedulerClock
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SchedulerClockAssignment() As SchedulerClockAssignmentDataTable
        Get
            Return Me.tableSchedulerClockAssignment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SchedulerClockList() As SchedulerClockListDataTable
        Get
            Return Me.tableSchedulerClockList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Users() As UsersDataTable
        Get
            Return Me.tableUsers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Collections() As CollectionsDataTable
        Get
            Return Me.tableCollections
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AuditTransactions() As AuditTransactionsDataTable
        Get
            Return Me.tableAuditTransactions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EventsTable() As EventsTableDataTable
        Get
            Return Me.tableEventsTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EventsUserDef() As EventsUserDefDataTable
        Get
            Return Me.tableEventsUserDef
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ImportMetadataOverride() As ImportMetadataOverrideDataTable
        Get
            Return Me.tableImportMetadataOverride
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StackDetails() As StackDetailsDataTable
        Get
            Return Me.tableStackDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StackNames() As StackNamesDataTable
        Get
            Return Me.tableStackNames
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RelatedArtists() As RelatedArtistsDataTable
        Get
            Return Me.tableRelatedArtists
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
        Dim cln As playoutDataSet = CType(MyBase.Clone,playoutDataSet)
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
            If (Not (ds.Tables("Audio")) Is Nothing) Then
                MyBase.Tables.Add(New AudioDataTable(ds.Tables("Audio")))
            End If
            If (Not (ds.Tables("ButtonBoxDetails")) Is Nothing) Then
                MyBase.Tables.Add(New ButtonBoxDetailsDataTable(ds.Tables("ButtonBoxDetails")))
            End If
            If (Not (ds.Tables("ButtonBoxNames")) Is Nothing) Then
                MyBase.Tables.Add(New ButtonBoxNamesDataTable(ds.Tables("ButtonBoxNames")))
            End If
            If (Not (ds.Tables("Catagories")) Is Nothing) Then
                MyBase.Tables.Add(New CatagoriesDataTable(ds.Tables("Catagories")))
            End If
            If (Not (ds.Tables("Genres")) Is Nothing) Then
                MyBase.Tables.Add(New GenresDataTable(ds.Tables("Genres")))
            End If
            If (Not (ds.Tables("Playlist")) Is Nothing) Then
                MyBase.Tables.Add(New PlaylistDataTable(ds.Tables("Playlist")))
            End If
            If (Not (ds.Tables("SchedulerClock")) Is Nothing) Then
                MyBase.Tables.Add(New SchedulerClockDataTable(ds.Tables("SchedulerClock")))
            End If
            If (Not (ds.Tables("SchedulerClockAssignment")) Is Nothing) Then
                MyBase.Tables.Add(New SchedulerClockAssignmentDataTable(ds.Tables("SchedulerClockAssignment")))
            End If
            If (Not (ds.Tables("SchedulerClockList")) Is Nothing) Then
                MyBase.Tables.Add(New SchedulerClockListDataTable(ds.Tables("SchedulerClockList")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                MyBase.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            If (Not (ds.Tables("Collections")) Is Nothing) Then
                MyBase.Tables.Add(New CollectionsDataTable(ds.Tables("Collections")))
            End If
            If (Not (ds.Tables("AuditTransactions")) Is Nothing) Then
                MyBase.Tables.Add(New AuditTransactionsDataTable(ds.Tables("AuditTransactions")))
            End If
            If (Not (ds.Tables("EventsTable")) Is Nothing) Then
                MyBase.Tables.Add(New EventsTableDataTable(ds.Tables("EventsTable")))
            End If
            If (Not (ds.Tables("EventsUserDef")) Is Nothing) Then
                MyBase.Tables.Add(New EventsUserDefDataTable(ds.Tables("EventsUserDef")))
            End If
            If (Not (ds.Tables("ImportMetadataOverride")) Is Nothing) Then
                MyBase.Tables.Add(New ImportMetadataOverrideDataTable(ds.Tables("ImportMetadataOverride")))
            End If
            If (Not (ds.Tables("StackDetails")) Is Nothing) Then
                MyBase.Tables.Add(New StackDetailsDataTable(ds.Tables("StackDetails")))
            End If
            If (Not (ds.Tables("StackNames")) Is Nothing) Then
                MyBase.Tables.Add(New StackNamesDataTable(ds.Tables("StackNames")))
            End If
            If (Not (ds.Tables("RelatedArtists")) Is Nothing) Then
                MyBase.Tables.Add(New RelatedArtistsDataTable(ds.Tables("RelatedArtists")))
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
        Me.tableAudio = CType(MyBase.Tables("Audio"),AudioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAudio) Is Nothing) Then
                Me.tableAudio.InitVars
            End If
        End If
        Me.tableButtonBoxDetails = CType(MyBase.Tables("ButtonBoxDetails"),ButtonBoxDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableButtonBoxDetails) Is Nothing) Then
                Me.tableButtonBoxDetails.InitVars
            End If
        End If
        Me.tableButtonBoxNames = CType(MyBase.Tables("ButtonBoxNames"),ButtonBoxNamesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableButtonBoxNames) Is Nothing) Then
                Me.tableButtonBoxNames.InitVars
            End If
        End If
        Me.tableCatagories = CType(MyBase.Tables("Catagories"),CatagoriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCatagories) Is Nothing) Then
                Me.tableCatagories.InitVars
            End If
        End If
        Me.tableGenres = CType(MyBase.Tables("Genres"),GenresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenres) Is Nothing) Then
                Me.tableGenres.InitVars
            End If
        End If
        Me.tablePlaylist = CType(MyBase.Tables("Playlist"),PlaylistDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlaylist) Is Nothing) Then
                Me.tablePlaylist.InitVars
            End If
        End If
        Me.tableSchedulerClock = CType(MyBase.Tables("SchedulerClock"),SchedulerClockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSchedulerClock) Is Nothing) Then
                Me.tableSchedulerClock.InitVars
            End If
        End If
        Me.tableSchedulerClockAssignment = CType(MyBase.Tables("SchedulerClockAssignment"),SchedulerClockAssignmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSchedulerClockAssignment) Is Nothing) Then
                Me.tableSchedulerClockAssignment.InitVars
            End If
        End If
        Me.tableSchedulerClockList = CType(MyBase.Tables("SchedulerClockList"),SchedulerClockListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSchedulerClockList) Is Nothing) Then
                Me.tableSchedulerClockList.InitVars
            End If
        End If
        Me.tableUsers = CType(MyBase.Tables("Users"),UsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsers) Is Nothing) Then
                Me.tableUsers.InitVars
            End If
        End If
        Me.tableCollections = CType(MyBase.Tables("Collections"),CollectionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCollections) Is Nothing) Then
                Me.tableCollections.InitVars
            End If
        End If
        Me.tableAuditTransactions = CType(MyBase.Tables("AuditTransactions"),AuditTransactionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAuditTransactions) Is Nothing) Then
                Me.tableAuditTransactions.InitVars
            End If
        End If
        Me.tableEventsTable = CType(MyBase.Tables("EventsTable"),EventsTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEventsTable) Is Nothing) Then
                Me.tableEventsTable.InitVars
            End If
        End If
        Me.tableEventsUserDef = CType(MyBase.Tables("EventsUserDef"),EventsUserDefDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEventsUserDef) Is Nothing) Then
                Me.tableEventsUserDef.InitVars
            End If
        End If
        Me.tableImportMetadataOverride = CType(MyBase.Tables("ImportMetadataOverride"),ImportMetadataOverrideDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImportMetadataOverride) Is Nothing) Then
                Me.tableImportMetadataOverride.InitVars
            End If
        End If
        Me.tableStackDetails = CType(MyBase.Tables("StackDetails"),StackDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStackDetails) Is Nothing) Then
                Me.tableStackDetails.InitVars
            End If
        End If
        Me.tableStackNames = CType(MyBase.Tables("StackNames"),StackNamesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStackNames) Is Nothing) Then
                Me.tableStackNames.InitVars
            End If
        End If
        Me.tableRelatedArtists = CType(MyBase.Tables("RelatedArtists"),RelatedArtistsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRelatedArtists) Is Nothing) Then
                Me.tableRelatedArtists.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "playoutDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/playoutDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAudio = New AudioDataTable()
        MyBase.Tables.Add(Me.tableAudio)
        Me.tableButtonBoxDetails = New ButtonBoxDetailsDataTable()
        MyBase.Tables.Add(Me.tableButtonBoxDetails)
        Me.tableButtonBoxNames = New ButtonBoxNamesDataTable()
        MyBase.Tables.Add(Me.tableButtonBoxNames)
        Me.tableCatagories = New CatagoriesDataTable()
        MyBase.Tables.Add(Me.tableCatagories)
        Me.tableGenres = New GenresDataTable()
        MyBase.Tables.Add(Me.tableGenres)
        Me.tablePlaylist = New PlaylistDataTable()
        MyBase.Tables.Add(Me.tablePlaylist)
        Me.tableSchedulerClock = New SchedulerClockDataTable()
        MyBase.Tables.Add(Me.tableSchedulerClock)
        Me.tableSchedulerClockAssignment = New SchedulerClockAssignmentDataTable()
        MyBase.Tables.Add(Me.tableSchedulerClockAssignment)
        Me.tableSchedulerClockList = New SchedulerClockListDataTable()
        MyBase.Tables.Add(Me.tableSchedulerClockList)
        Me.tableUsers = New UsersDataTable()
        MyBase.Tables.Add(Me.tableUsers)
        Me.tableCollections = New CollectionsDataTable()
        MyBase.Tables.Add(Me.tableCollections)
        Me.tableAuditTransactions = New AuditTransactionsDataTable()
        MyBase.Tables.Add(Me.tableAuditTransactions)
        Me.tableEventsTable = New EventsTableDataTable()
        MyBase.Tables.Add(Me.tableEventsTable)
        Me.tableEventsUserDef = New EventsUserDefDataTable()
        MyBase.Tables.Add(Me.tableEventsUserDef)
        Me.tableImportMetadataOverride = New ImportMetadataOverrideDataTable()
        MyBase.Tables.Add(Me.tableImportMetadataOverride)
        Me.tableStackDetails = New StackDetailsDataTable()
        MyBase.Tables.Add(Me.tableStackDetails)
        Me.tableStackNames = New StackNamesDataTable()
        MyBase.Tables.Add(Me.tableStackNames)
        Me.tableRelatedArtists = New RelatedArtistsDataTable()
        MyBase.Tables.Add(Me.tableRelatedArtists)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAudio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeButtonBoxDetails() As Boolean
        Return false
    End Function
    
End Class
