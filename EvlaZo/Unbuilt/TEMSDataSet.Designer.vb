Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TEMSDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class TEMSDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblClubList As tblClubListDataTable
    
    Private tabletblCompetitionClubs As tblCompetitionClubsDataTable
    
    Private tabletblCompetitions As tblCompetitionsDataTable
    
    Private tabletblCrewList As tblCrewListDataTable
    
    Private tabletblEventList As tblEventListDataTable
    
    Private tabletblImport As tblImportDataTable
    
    Private tabletblMembers As tblMembersDataTable
    
    Private tabletblMembership As tblMembershipDataTable
    
    Private tabletblSAContact As tblSAContactDataTable
    
    Private tabletblSeats As tblSeatsDataTable
    
    Private tableqryExistingCrews As qryExistingCrewsDataTable
    
    Private tableqryImport As qryImportDataTable
    
    Private tableqrySeatsSubs As qrySeatsSubsDataTable
    
    Private tableqryCrewCount As qryCrewCountDataTable
    
    Private tableqryEntriesCrewCount As qryEntriesCrewCountDataTable
    
    Private tabletblBreaks As tblBreaksDataTable
    
    Private tabletblRaceList As tblRaceListDataTable
    
    Private tabletblCompetitionSponsors As tblCompetitionSponsorsDataTable
    
    Private tabletblSponsors As tblSponsorsDataTable
    
    Private tabletblTrophies As tblTrophiesDataTable
    
    Private tableqryEST As qryESTDataTable
    
    Private tableqryRaceEvents As qryRaceEventsDataTable
    
    Private tableqryRaceProgress As qryRaceProgressDataTable
    
    Private tableqryCompetitionClubs As qryCompetitionClubsDataTable
    
    Private tableqryRaceSchedule As qryRaceScheduleDataTable
    
    Private tableqryCrewDetails As qryCrewDetailsDataTable
    
    Private tableqryCompetitorDetails As qryCompetitorDetailsDataTable
    
    Private tabletblUsers As tblUsersDataTable
    
    Private tablextblCompetitions As xtblCompetitionsDataTable
    
    Private tableqryNoOppo As qryNoOppoDataTable
    
    Private tableqrySeatsCompetitors As qrySeatsCompetitorsDataTable
    
    Private relationCompetitionIDCC As Global.System.Data.DataRelation
    
    Private relationCompetitionIDCL As Global.System.Data.DataRelation
    
    Private relationCompetitionIDEL As Global.System.Data.DataRelation
    
    Private relationMembersIDM As Global.System.Data.DataRelation
    
    Private relationCompetitionIDSAC As Global.System.Data.DataRelation
    
    Private relationCrewIDS As Global.System.Data.DataRelation
    
    Private relationEventIdentifierEL As Global.System.Data.DataRelation
    
    Private relationCompetitionID As Global.System.Data.DataRelation
    
    Private relationCompetitionIDRL As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("tblClubList")) Is Nothing) Then
                MyBase.Tables.Add(New tblClubListDataTable(ds.Tables("tblClubList")))
            End If
            If (Not (ds.Tables("tblCompetitionClubs")) Is Nothing) Then
                MyBase.Tables.Add(New tblCompetitionClubsDataTable(ds.Tables("tblCompetitionClubs")))
            End If
            If (Not (ds.Tables("tblCompetitions")) Is Nothing) Then
                MyBase.Tables.Add(New tblCompetitionsDataTable(ds.Tables("tblCompetitions")))
            End If
            If (Not (ds.Tables("tblCrewList")) Is Nothing) Then
                MyBase.Tables.Add(New tblCrewListDataTable(ds.Tables("tblCrewList")))
            End If
            If (Not (ds.Tables("tblEventList")) Is Nothing) Then
                MyBase.Tables.Add(New tblEventListDataTable(ds.Tables("tblEventList")))
            End If
            If (Not (ds.Tables("tblImport")) Is Nothing) Then
                MyBase.Tables.Add(New tblImportDataTable(ds.Tables("tblImport")))
            End If
            If (Not (ds.Tables("tblMembers")) Is Nothing) Then
                MyBase.Tables.Add(New tblMembersDataTable(ds.Tables("tblMembers")))
            End If
            If (Not (ds.Tables("tblMembership")) Is Nothing) Then
                MyBase.Tables.Add(New tblMembershipDataTable(ds.Tables("tblMembership")))
            End If
            If (Not (ds.Tables("tblSAContact")) Is Nothing) Then
                MyBase.Tables.Add(New tblSAContactDataTable(ds.Tables("tblSAContact")))
            End If
            If (Not (ds.Tables("tblSeats")) Is Nothing) Then
                MyBase.Tables.Add(New tblSeatsDataTable(ds.Tables("tblSeats")))
            End If
            If (Not (ds.Tables("qryExistingCrews")) Is Nothing) Then
                MyBase.Tables.Add(New qryExistingCrewsDataTable(ds.Tables("qryExistingCrews")))
            End If
            If (Not (ds.Tables("qryImport")) Is Nothing) Then
                MyBase.Tables.Add(New qryImportDataTable(ds.Tables("qryImport")))
            End If
            If (Not (ds.Tables("qrySeatsSubs")) Is Nothing) Then
                MyBase.Tables.Add(New qrySeatsSubsDataTable(ds.Tables("qrySeatsSubs")))
            End If
            If (Not (ds.Tables("qryCrewCount")) Is Nothing) Then
                MyBase.Tables.Add(New qryCrewCountDataTable(ds.Tables("qryCrewCount")))
            End If
            If (Not (ds.Tables("qryEntriesCrewCount")) Is Nothing) Then
                MyBase.Tables.Add(New qryEntriesCrewCountDataTable(ds.Tables("qryEntriesCrewCount")))
            End If
            If (Not (ds.Tables("tblBreaks")) Is Nothing) Then
                MyBase.Tables.Add(New tblBreaksDataTable(ds.Tables("tblBreaks")))
            End If
            If (Not (ds.Tables("tblRaceList")) Is Nothing) Then
                MyBase.Tables.Add(New tblRaceListDataTable(ds.Tables("tblRaceList")))
            End If
            If (Not (ds.Tables("tblCompetitionSponsors")) Is Nothing) Then
                MyBase.Tables.Add(New tblCompetitionSponsorsDataTable(ds.Tables("tblCompetitionSponsors")))
            End If
            If (Not (ds.Tables("tblSponsors")) Is Nothing) Then
                MyBase.Tables.Add(New tblSponsorsDataTable(ds.Tables("tblSponsors")))
            End If
            If (Not (ds.Tables("tblTrophies")) Is Nothing) Then
                MyBase.Tables.Add(New tblTrophiesDataTable(ds.Tables("tblTrophies")))
            End If
            If (Not (ds.Tables("qryEST")) Is Nothing) Then
                MyBase.Tables.Add(New qryESTDataTable(ds.Tables("qryEST")))
            End If
            If (Not (ds.Tables("qryRaceEvents")) Is Nothing) Then
                MyBase.Tables.Add(New qryRaceEventsDataTable(ds.Tables("qryRaceEvents")))
            End If
            If (Not (ds.Tables("qryRaceProgress")) Is Nothing) Then
                MyBase.Tables.Add(New qryRaceProgressDataTable(ds.Tables("qryRaceProgress")))
            End If
            If (Not (ds.Tables("qryCompetitionClubs")) Is Nothing) Then
                MyBase.Tables.Add(New qryCompetitionClubsDataTable(ds.Tables("qryCompetitionClubs")))
            End If
            If (Not (ds.Tables("qryRaceSchedule")) Is Nothing) Then
                MyBase.Tables.Add(New qryRaceScheduleDataTable(ds.Tables("qryRaceSchedule")))
            End If
            If (Not (ds.Tables("qryCrewDetails")) Is Nothing) Then
                MyBase.Tables.Add(New qryCrewDetailsDataTable(ds.Tables("qryCrewDetails")))
            End If
            If (Not (ds.Tables("qryCompetitorDetails")) Is Nothing) Then
                MyBase.Tables.Add(New qryCompetitorDetailsDataTable(ds.Tables("qryCompetitorDetails")))
            End If
            If (Not (ds.Tables("tblUsers")) Is Nothing) Then
                MyBase.Tables.Add(New tblUsersDataTable(ds.Tables("tblUsers")))
            End If
            If (Not (ds.Tables("xtblCompetitions")) Is Nothing) Then
                MyBase.Tables.Add(New xtblCompetitionsDataTable(ds.Tables("xtblCompetitions")))
            End If
            If (Not (ds.Tables("qryNoOppo")) Is Nothing) Then
                MyBase.Tables.Add(New qryNoOppoDataTable(ds.Tables("qryNoOppo")))
            End If
            If (Not (ds.Tables("qrySeatsCompetitors")) Is Nothing) Then
                MyBase.Tables.Add(New qrySeatsCompetitorsDataTable(ds.Tables("qrySeatsCompetitors")))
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
    Public ReadOnly Property tblClubList() As tblClubListDataTable
        Get
            Return Me.tabletblClubList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCompetitionClubs() As tblCompetitionClubsDataTable
        Get
            Return Me.tabletblCompetitionClubs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCompetitions() As tblCompetitionsDataTable
        Get
            Return Me.tabletblCompetitions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCrewList() As tblCrewListDataTable
        Get
            Return Me.tabletblCrewList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblEventList() As tblEventListDataTable
        Get
            Return Me.tabletblEventList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblImport() As tblImportDataTable
        Get
            Return Me.tabletblImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMembers() As tblMembersDataTable
        Get
            Return Me.tabletblMembers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMembership() As tblMembershipDataTable
        Get
            Return Me.tabletblMembership
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSAContact() As tblSAContactDataTable
        Get
            Return Me.tabletblSAContact
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSeats() As tblSeatsDataTable
        Get
            Return Me.tabletblSeats
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryExistingCrews() As qryExistingCrewsDataTable
        Get
            Return Me.tableqryExistingCrews
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryImport() As qryImportDataTable
        Get
            Return Me.tableqryImport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qrySeatsSubs() As qrySeatsSubsDataTable
        Get
            Return Me.tableqrySeatsSubs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryCrewCount() As qryCrewCountDataTable
        Get
            Return Me.tableqryCrewCount
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryEntriesCrewCount() As qryEntriesCrewCountDataTable
        Get
            Return Me.tableqryEntriesCrewCount
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblBreaks() As tblBreaksDataTable
        Get
            Return Me.tabletblBreaks
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblRaceList() As tblRaceListDataTable
        Get
            Return Me.tabletblRaceList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCompetitionSponsors() As tblCompetitionSponsorsDataTable
        Get
            Return Me.tabletblCompetitionSponsors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSponsors() As tblSponsorsDataTable
        Get
            Return Me.tabletblSponsors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTrophies() As tblTrophiesDataTable
        Get
            Return Me.tabletblTrophies
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryEST() As qryESTDataTable
        Get
            Return Me.tableqryEST
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryRaceEvents() As qryRaceEventsDataTable
        Get
            Return Me.tableqryRaceEvents
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryRaceProgress() As qryRaceProgressDataTable
        Get
            Return Me.tableqryRaceProgress
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryCompetitionClubs() As qryCompetitionClubsDataTable
        Get
            Return Me.tableqryCompetitionClubs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryRaceSchedule() As qryRaceScheduleDataTable
        Get
            Return Me.tableqryRaceSchedule
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryCrewDetails() As qryCrewDetailsDataTable
        Get
            Return Me.tableqryCrewDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryCompetitorDetails() As qryCompetitorDetailsDataTable
        Get
            Return Me.tableqryCompetitorDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblUsers() As tblUsersDataTable
        Get
            Return Me.tabletblUsers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property xtblCompetitions() As xtblCompetitionsDataTable
        Get
            Return Me.tablextblCompetitions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryNoOppo() As qryNoOppoDataTable
        Get
            Return Me.tableqryNoOppo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qrySeatsCompetitors() As qrySeatsCompetitorsDataTable
        Get
            Return Me.tableqrySeatsCompetitors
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
    
End Class
