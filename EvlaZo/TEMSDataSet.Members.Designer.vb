Partial Public Class TEMSDataSet
    Inherits Global.System.Data.DataSet
    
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
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryCompSponDate() As qryCompSponDateDataTable
        Get
            Return Me.tableqryCompSponDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryESTDraw() As qryESTDrawDataTable
        Get
            Return Me.tableqryESTDraw
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryCrewSums() As qryCrewSumsDataTable
        Get
            Return Me.tableqryCrewSums
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryMembers() As qryMembersDataTable
        Get
            Return Me.tableqryMembers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryCrewEvent() As qryCrewEventDataTable
        Get
            Return Me.tableqryCrewEvent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryWinnersbyEvent() As qryWinnersbyEventDataTable
        Get
            Return Me.tableqryWinnersbyEvent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryCrewSummary() As qryCrewSummaryDataTable
        Get
            Return Me.tableqryCrewSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryDoubling1() As qryDoubling1DataTable
        Get
            Return Me.tableqryDoubling1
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
        Dim cln As TEMSDataSet = CType(MyBase.Clone,TEMSDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            If (Not (ds.Tables("qryCompetitionSponsors")) Is Nothing) Then
                MyBase.Tables.Add(New qryCompetitionSponsorsDataTable(ds.Tables("qryCompetitionSponsors")))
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
            If (Not (ds.Tables("qryCompSponDate")) Is Nothing) Then
                MyBase.Tables.Add(New qryCompSponDateDataTable(ds.Tables("qryCompSponDate")))
            End If
            If (Not (ds.Tables("qryESTDraw")) Is Nothing) Then
                MyBase.Tables.Add(New qryESTDrawDataTable(ds.Tables("qryESTDraw")))
            End If
            If (Not (ds.Tables("qryCrewSums")) Is Nothing) Then
                MyBase.Tables.Add(New qryCrewSumsDataTable(ds.Tables("qryCrewSums")))
            End If
            If (Not (ds.Tables("qryMembers")) Is Nothing) Then
                MyBase.Tables.Add(New qryMembersDataTable(ds.Tables("qryMembers")))
            End If
            If (Not (ds.Tables("qryCrewEvent")) Is Nothing) Then
                MyBase.Tables.Add(New qryCrewEventDataTable(ds.Tables("qryCrewEvent")))
            End If
            If (Not (ds.Tables("qryWinnersbyEvent")) Is Nothing) Then
                MyBase.Tables.Add(New qryWinnersbyEventDataTable(ds.Tables("qryWinnersbyEvent")))
            End If
            If (Not (ds.Tables("qryCrewSummary")) Is Nothing) Then
                MyBase.Tables.Add(New qryCrewSummaryDataTable(ds.Tables("qryCrewSummary")))
            End If
            If (Not (ds.Tables("qryDoubling1")) Is Nothing) Then
                MyBase.Tables.Add(New qryDoubling1DataTable(ds.Tables("qryDoubling1")))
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
        Me.tabletblClubList = CType(MyBase.Tables("tblClubList"),tblClubListDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblClubList) Is Nothing) Then
                Me.tabletblClubList.InitVars
            End If
        End If
        Me.tabletblCompetitionClubs = CType(MyBase.Tables("tblCompetitionClubs"),tblCompetitionClubsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCompetitionClubs) Is Nothing) Then
                Me.tabletblCompetitionClubs.InitVars
            End If
        End If
        Me.tabletblCompetitions = CType(MyBase.Tables("tblCompetitions"),tblCompetitionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCompetitions) Is Nothing) Then
                Me.tabletblCompetitions.InitVars
            End If
        End If
        Me.tabletblCrewList = CType(MyBase.Tables("tblCrewList"),tblCrewListDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCrewList) Is Nothing) Then
                Me.tabletblCrewList.InitVars
            End If
        End If
        Me.tabletblEventList = CType(MyBase.Tables("tblEventList"),tblEventListDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEventList) Is Nothing) Then
                Me.tabletblEventList.InitVars
            End If
        End If
        Me.tabletblImport = CType(MyBase.Tables("tblImport"),tblImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblImport) Is Nothing) Then
                Me.tabletblImport.InitVars
            End If
        End If
        Me.tabletblMembers = CType(MyBase.Tables("tblMembers"),tblMembersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMembers) Is Nothing) Then
                Me.tabletblMembers.InitVars
            End If
        End If
        Me.tabletblMembership = CType(MyBase.Tables("tblMembership"),tblMembershipDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMembership) Is Nothing) Then
                Me.tabletblMembership.InitVars
            End If
        End If
        Me.tabletblSAContact = CType(MyBase.Tables("tblSAContact"),tblSAContactDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSAContact) Is Nothing) Then
                Me.tabletblSAContact.InitVars
            End If
        End If
        Me.tabletblSeats = CType(MyBase.Tables("tblSeats"),tblSeatsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSeats) Is Nothing) Then
                Me.tabletblSeats.InitVars
            End If
        End If
        Me.tableqryExistingCrews = CType(MyBase.Tables("qryExistingCrews"),qryExistingCrewsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryExistingCrews) Is Nothing) Then
                Me.tableqryExistingCrews.InitVars
            End If
        End If
        Me.tableqryImport = CType(MyBase.Tables("qryImport"),qryImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryImport) Is Nothing) Then
                Me.tableqryImport.InitVars
            End If
        End If
        Me.tableqrySeatsSubs = CType(MyBase.Tables("qrySeatsSubs"),qrySeatsSubsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqrySeatsSubs) Is Nothing) Then
                Me.tableqrySeatsSubs.InitVars
            End If
        End If
        Me.tableqryCrewCount = CType(MyBase.Tables("qryCrewCount"),qryCrewCountDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryCrewCount) Is Nothing) Then
                Me.tableqryCrewCount.InitVars
            End If
        End If
        Me.tableqryEntriesCrewCount = CType(MyBase.Tables("qryEntriesCrewCount"),qryEntriesCrewCountDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryEntriesCrewCount) Is Nothing) Then
                Me.tableqryEntriesCrewCount.InitVars
            End If
        End If
        Me.tabletblBreaks = CType(MyBase.Tables("tblBreaks"),tblBreaksDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBreaks) Is Nothing) Then
                Me.tabletblBreaks.InitVars
            End If
        End If
        Me.tabletblRaceList = CType(MyBase.Tables("tblRaceList"),tblRaceListDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblRaceList) Is Nothing) Then
                Me.tabletblRaceList.InitVars
            End If
        End If
        Me.tabletblCompetitionSponsors = CType(MyBase.Tables("tblCompetitionSponsors"),tblCompetitionSponsorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCompetitionSponsors) Is Nothing) Then
                Me.tabletblCompetitionSponsors.InitVars
            End If
        End If
        Me.tabletblSponsors = CType(MyBase.Tables("tblSponsors"),tblSponsorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSponsors) Is Nothing) Then
                Me.tabletblSponsors.InitVars
            End If
        End If
        Me.tabletblTrophies = CType(MyBase.Tables("tblTrophies"),tblTrophiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTrophies) Is Nothing) Then
                Me.tabletblTrophies.InitVars
            End If
        End If
        Me.tableqryCompetitionSponsors = CType(MyBase.Tables("qryCompetitionSponsors"),qryCompetitionSponsorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryCompetitionSponsors) Is Nothing) Then
                Me.tableqryCompetitionSponsors.InitVars
            End If
        End If
        Me.tableqryEST = CType(MyBase.Tables("qryEST"),qryESTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryEST) Is Nothing) Then
                Me.tableqryEST.InitVars
            End If
        End If
        Me.tableqryRaceEvents = CType(MyBase.Tables("qryRaceEvents"),qryRaceEventsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryRaceEvents) Is Nothing) Then
                Me.tableqryRaceEvents.InitVars
            End If
        End If
        Me.tableqryRaceProgress = CType(MyBase.Tables("qryRaceProgress"),qryRaceProgressDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryRaceProgress) Is Nothing) Then
                Me.tableqryRaceProgress.InitVars
            End If
        End If
        Me.tableqryCompetitionClubs = CType(MyBase.Tables("qryCompetitionClubs"),qryCompetitionClubsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryCompetitionClubs) Is Nothing) Then
                Me.tableqryCompetitionClubs.InitVars
            End If
        End If
        Me.tableqryRaceSchedule = CType(MyBase.Tables("qryRaceSchedule"),qryRaceScheduleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryRaceSchedule) Is Nothing) Then
                Me.tableqryRaceSchedule.InitVars
            End If
        End If
        Me.tableqryCrewDetails = CType(MyBase.Tables("qryCrewDetails"),qryCrewDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryCrewDetails) Is Nothing) Then
                Me.tableqryCrewDetails.InitVars
            End If
        End If
        Me.tableqryCompetitorDetails = CType(MyBase.Tables("qryCompetitorDetails"),qryCompetitorDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryCompetitorDetails) Is Nothing) Then
                Me.tableqryCompetitorDetails.InitVars
            End If
        End If
        Me.tabletblUsers = CType(MyBase.Tables("tblUsers"),tblUsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblUsers) Is Nothing) Then
                Me.tabletblUsers.InitVars
            End If
        End If
        Me.tablextblCompetitions = CType(MyBase.Tables("xtblCompetitions"),xtblCompetitionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablextblCompetitions) Is Nothing) Then
                Me.tablextblCompetitions.InitVars
            End If
        End If
        Me.tableqryNoOppo = CType(MyBase.Tables("qryNoOppo"),qryNoOppoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryNoOppo) Is Nothing) Then
                Me.tableqryNoOppo.InitVars
            End If
        End If
        Me.tableqrySeatsCompetitors = CType(MyBase.Tables("qrySeatsCompetitors"),qrySeatsCompetitorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqrySeatsCompetitors) Is Nothing) Then
                Me.tableqrySeatsCompetitors.InitVars
            End If
        End If
        Me.tableqryCompSponDate = CType(MyBase.Tables("qryCompSponDate"),qryCompSponDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryCompSponDate) Is Nothing) Then
                Me.tableqryCompSponDate.InitVars
            End If
        End If
        Me.tableqryESTDraw = CType(MyBase.Tables("qryESTDraw"),qryESTDrawDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryESTDraw) Is Nothing) Then
                Me.tableqryESTDraw.InitVars
            End If
        End If
        Me.tableqryCrewSums = CType(MyBase.Tables("qryCrewSums"),qryCrewSumsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryCrewSums) Is Nothing) Then
                Me.tableqryCrewSums.InitVars
            End If
        End If
        Me.tableqryMembers = CType(MyBase.Tables("qryMembers"),qryMembersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryMembers) Is Nothing) Then
                Me.tableqryMembers.InitVars
            End If
        End If
        Me.tableqryCrewEvent = CType(MyBase.Tables("qryCrewEvent"),qryCrewEventDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryCrewEvent) Is Nothing) Then
                Me.tableqryCrewEvent.InitVars
            End If
        End If
        Me.tableqryWinnersbyEvent = CType(MyBase.Tables("qryWinnersbyEvent"),qryWinnersbyEventDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryWinnersbyEvent) Is Nothing) Then
                Me.tableqryWinnersbyEvent.InitVars
            End If
        End If
        Me.tableqryCrewSummary = CType(MyBase.Tables("qryCrewSummary"),qryCrewSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryCrewSummary) Is Nothing) Then
                Me.tableqryCrewSummary.InitVars
            End If
        End If
        Me.tableqryDoubling1 = CType(MyBase.Tables("qryDoubling1"),qryDoubling1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryDoubling1) Is Nothing) Then
                Me.tableqryDoubling1.InitVars
            End If
        End If
        Me.relationCompetitionIDCC = Me.Relations("CompetitionIDCC")
        Me.relationCompetitionIDCL = Me.Relations("CompetitionIDCL")
        Me.relationCompetitionIDEL = Me.Relations("CompetitionIDEL")
        Me.relationMembersIDM = Me.Relations("MembersIDM")
        Me.relationCompetitionIDSAC = Me.Relations("CompetitionIDSAC")
        Me.relationCrewIDS = Me.Relations("CrewIDS")
        Me.relationEventIdentifierEL = Me.Relations("EventIdentifierEL")
        Me.relationCompetitionID = Me.Relations("CompetitionID")
        Me.relationCompetitionIDRL = Me.Relations("CompetitionIDRL")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Sub InitClass()
        Me.DataSetName = "TEMSDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TEMSDataSet.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblClubList = New tblClubListDataTable()
        MyBase.Tables.Add(Me.tabletblClubList)
        Me.tabletblCompetitionClubs = New tblCompetitionClubsDataTable()
        MyBase.Tables.Add(Me.tabletblCompetitionClubs)
        Me.tabletblCompetitions = New tblCompetitionsDataTable()
        MyBase.Tables.Add(Me.tabletblCompetitions)
        Me.tabletblCrewList = New tblCrewListDataTable()
        MyBase.Tables.Add(Me.tabletblCrewList)
        Me.tabletblEventList = New tblEventListDataTable()
        MyBase.Tables.Add(Me.tabletblEventList)
        Me.tabletblImport = New tblImportDataTable()
        MyBase.Tables.Add(Me.tabletblImport)
        Me.tabletblMembers = New tblMembersDataTable()
        MyBase.Tables.Add(Me.tabletblMembers)
        Me.tabletblMembership = New tblMembershipDataTable()
        MyBase.Tables.Add(Me.tabletblMembership)
        Me.tabletblSAContact = New tblSAContactDataTable()
        MyBase.Tables.Add(Me.tabletblSAContact)
        Me.tabletblSeats = New tblSeatsDataTable()
        MyBase.Tables.Add(Me.tabletblSeats)
        Me.tableqryExistingCrews = New qryExistingCrewsDataTable()
        MyBase.Tables.Add(Me.tableqryExistingCrews)
        Me.tableqryImport = New qryImportDataTable()
        MyBase.Tables.Add(Me.tableqryImport)
        Me.tableqrySeatsSubs = New qrySeatsSubsDataTable()
        MyBase.Tables.Add(Me.tableqrySeatsSubs)
        Me.tableqryCrewCount = New qryCrewCountDataTable()
        MyBase.Tables.Add(Me.tableqryCrewCount)
        Me.tableqryEntriesCrewCount = New qryEntriesCrewCountDataTable()
        MyBase.Tables.Add(Me.tableqryEntriesCrewCount)
        Me.tabletblBreaks = New tblBreaksDataTable()
        MyBase.Tables.Add(Me.tabletblBreaks)
        Me.tabletblRaceList = New tblRaceListDataTable()
        MyBase.Tables.Add(Me.tabletblRaceList)
        Me.tabletblCompetitionSponsors = New tblCompetitionSponsorsDataTable()
        MyBase.Tables.Add(Me.tabletblCompetitionSponsors)
        Me.tabletblSponsors = New tblSponsorsDataTable()
        MyBase.Tables.Add(Me.tabletblSponsors)
        Me.tabletblTrophies = New tblTrophiesDataTable()
        MyBase.Tables.Add(Me.tabletblTrophies)
        Me.tableqryCompetitionSponsors = New qryCompetitionSponsorsDataTable()
        MyBase.Tables.Add(Me.tableqryCompetitionSponsors)
        Me.tableqryEST = New qryESTDataTable()
        MyBase.Tables.Add(Me.tableqryEST)
        Me.tableqryRaceEvents = New qryRaceEventsDataTable()
        MyBase.Tables.Add(Me.tableqryRaceEvents)
        Me.tableqryRaceProgress = New qryRaceProgressDataTable()
        MyBase.Tables.Add(Me.tableqryRaceProgress)
        Me.tableqryCompetitionClubs = New qryCompetitionClubsDataTable()
        MyBase.Tables.Add(Me.tableqryCompetitionClubs)
        Me.tableqryRaceSchedule = New qryRaceScheduleDataTable()
        MyBase.Tables.Add(Me.tableqryRaceSchedule)
        Me.tableqryCrewDetails = New qryCrewDetailsDataTable()
        MyBase.Tables.Add(Me.tableqryCrewDetails)
        Me.tableqryCompetitorDetails = New qryCompetitorDetailsDataTable()
        MyBase.Tables.Add(Me.tableqryCompetitorDetails)
        Me.tabletblUsers = New tblUsersDataTable()
        MyBase.Tables.Add(Me.tabletblUsers)
        Me.tablextblCompetitions = New xtblCompetitionsDataTable()
        MyBase.Tables.Add(Me.tablextblCompetitions)
        Me.tableqryNoOppo = New qryNoOppoDataTable()
        MyBase.Tables.Add(Me.tableqryNoOppo)
        Me.tableqrySeatsCompetitors = New qrySeatsCompetitorsDataTable()
        MyBase.Tables.Add(Me.tableqrySeatsCompetitors)
        Me.tableqryCompSponDate = New qryCompSponDateDataTable()
        MyBase.Tables.Add(Me.tableqryCompSponDate)
        Me.tableqryESTDraw = New qryESTDrawDataTable()
        MyBase.Tables.Add(Me.tableqryESTDraw)
        Me.tableqryCrewSums = New qryCrewSumsDataTable()
        MyBase.Tables.Add(Me.tableqryCrewSums)
        Me.tableqryMembers = New qryMembersDataTable()
        MyBase.Tables.Add(Me.tableqryMembers)
        Me.tableqryCrewEvent = New qryCrewEventDataTable()
        MyBase.Tables.Add(Me.tableqryCrewEvent)
        Me.tableqryWinnersbyEvent = New qryWinnersbyEventDataTable()
        MyBase.Tables.Add(Me.tableqryWinnersbyEvent)
        Me.tableqryCrewSummary = New qryCrewSummaryDataTable()
        MyBase.Tables.Add(Me.tableqryCrewSummary)
        Me.tableqryDoubling1 = New qryDoubling1DataTable()
        MyBase.Tables.Add(Me.tableqryDoubling1)
        Me.relationCompetitionIDCC = New Global.System.Data.DataRelation("CompetitionIDCC", New Global.System.Data.DataColumn() {Me.tabletblCompetitions.IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblCompetitionClubs.CompetitionIDCCColumn}, False)
        Me.Relations.Add(Me.relationCompetitionIDCC)
        Me.relationCompetitionIDCL = New Global.System.Data.DataRelation("CompetitionIDCL", New Global.System.Data.DataColumn() {Me.tabletblCompetitions.IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblCrewList.CompetitionIDColumn}, False)
        Me.Relations.Add(Me.relationCompetitionIDCL)
        Me.relationCompetitionIDEL = New Global.System.Data.DataRelation("CompetitionIDEL", New Global.System.Data.DataColumn() {Me.tabletblCompetitions.IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblEventList.CompetitionIDColumn}, False)
        Me.Relations.Add(Me.relationCompetitionIDEL)
        Me.relationMembersIDM = New Global.System.Data.DataRelation("MembersIDM", New Global.System.Data.DataColumn() {Me.tabletblMembers.IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblMembership.MembershipIDColumn}, False)
        Me.Relations.Add(Me.relationMembersIDM)
        Me.relationCompetitionIDSAC = New Global.System.Data.DataRelation("CompetitionIDSAC", New Global.System.Data.DataColumn() {Me.tabletblCompetitions.IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblSAContact.CompetitionIDColumn}, False)
        Me.Relations.Add(Me.relationCompetitionIDSAC)
        Me.relationCrewIDS = New Global.System.Data.DataRelation("CrewIDS", New Global.System.Data.DataColumn() {Me.tabletblCrewList.CrewListIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblSeats.CrewIDColumn}, False)
        Me.Relations.Add(Me.relationCrewIDS)
        Me.relationEventIdentifierEL = New Global.System.Data.DataRelation("EventIdentifierEL", New Global.System.Data.DataColumn() {Me.tabletblEventList.EventIdentifierELColumn}, New Global.System.Data.DataColumn() {Me.tabletblCrewList.EventIdentifierColumn}, False)
        Me.Relations.Add(Me.relationEventIdentifierEL)
        Me.relationCompetitionID = New Global.System.Data.DataRelation("CompetitionID", New Global.System.Data.DataColumn() {Me.tabletblCompetitions.IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblBreaks.CompetitionIDColumn}, False)
        Me.Relations.Add(Me.relationCompetitionID)
        Me.relationCompetitionIDRL = New Global.System.Data.DataRelation("CompetitionIDRL", New Global.System.Data.DataColumn() {Me.tabletblCompetitions.IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblRaceList.CompetitionIDColumn}, False)
        Me.Relations.Add(Me.relationCompetitionIDRL)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblClubList() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblCompetitionClubs() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblCompetitions() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblCrewList() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblEventList() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblImport() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblMembers() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblMembership() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblSAContact() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblSeats() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeqryExistingCrews() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeqryImport() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeqrySeatsSubs() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeqryCrewCount() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializeqryEntriesCrewCount() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Private Function ShouldSerializetblBreaks() As Boolean
        Return False
    End Function

End Class
