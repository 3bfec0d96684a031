Partial Public Class TEMSDataSet
    Inherits Global.System.Data.DataSet

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As TEMSDataSet = CType(MyBase.Clone, TEMSDataSet)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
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
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblClubList = CType(MyBase.Tables("tblClubList"), tblClubListDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblClubList) Is Nothing) Then
                Me.tabletblClubList.InitVars()
            End If
        End If
        Me.tabletblCompetitionClubs = CType(MyBase.Tables("tblCompetitionClubs"), tblCompetitionClubsDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblCompetitionClubs) Is Nothing) Then
                Me.tabletblCompetitionClubs.InitVars()
            End If
        End If
        Me.tabletblCompetitions = CType(MyBase.Tables("tblCompetitions"), tblCompetitionsDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblCompetitions) Is Nothing) Then
                Me.tabletblCompetitions.InitVars()
            End If
        End If
        Me.tabletblCrewList = CType(MyBase.Tables("tblCrewList"), tblCrewListDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblCrewList) Is Nothing) Then
                Me.tabletblCrewList.InitVars()
            End If
        End If
        Me.tabletblEventList = CType(MyBase.Tables("tblEventList"), tblEventListDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblEventList) Is Nothing) Then
                Me.tabletblEventList.InitVars()
            End If
        End If
        Me.tabletblImport = CType(MyBase.Tables("tblImport"), tblImportDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblImport) Is Nothing) Then
                Me.tabletblImport.InitVars()
            End If
        End If
        Me.tabletblMembers = CType(MyBase.Tables("tblMembers"), tblMembersDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblMembers) Is Nothing) Then
                Me.tabletblMembers.InitVars()
            End If
        End If
        Me.tabletblMembership = CType(MyBase.Tables("tblMembership"), tblMembershipDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblMembership) Is Nothing) Then
                Me.tabletblMembership.InitVars()
            End If
        End If
        Me.tabletblSAContact = CType(MyBase.Tables("tblSAContact"), tblSAContactDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblSAContact) Is Nothing) Then
                Me.tabletblSAContact.InitVars()
            End If
        End If
        Me.tabletblSeats = CType(MyBase.Tables("tblSeats"), tblSeatsDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblSeats) Is Nothing) Then
                Me.tabletblSeats.InitVars()
            End If
        End If
        Me.tableqryExistingCrews = CType(MyBase.Tables("qryExistingCrews"), qryExistingCrewsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqryExistingCrews) Is Nothing) Then
                Me.tableqryExistingCrews.InitVars()
            End If
        End If
        Me.tableqryImport = CType(MyBase.Tables("qryImport"), qryImportDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqryImport) Is Nothing) Then
                Me.tableqryImport.InitVars()
            End If
        End If
        Me.tableqrySeatsSubs = CType(MyBase.Tables("qrySeatsSubs"), qrySeatsSubsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqrySeatsSubs) Is Nothing) Then
                Me.tableqrySeatsSubs.InitVars()
            End If
        End If
        Me.tableqryCrewCount = CType(MyBase.Tables("qryCrewCount"), qryCrewCountDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqryCrewCount) Is Nothing) Then
                Me.tableqryCrewCount.InitVars()
            End If
        End If
        Me.tableqryEntriesCrewCount = CType(MyBase.Tables("qryEntriesCrewCount"), qryEntriesCrewCountDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqryEntriesCrewCount) Is Nothing) Then
                Me.tableqryEntriesCrewCount.InitVars()
            End If
        End If
        Me.tabletblBreaks = CType(MyBase.Tables("tblBreaks"), tblBreaksDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblBreaks) Is Nothing) Then
                Me.tabletblBreaks.InitVars()
            End If
        End If
        Me.tabletblRaceList = CType(MyBase.Tables("tblRaceList"), tblRaceListDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblRaceList) Is Nothing) Then
                Me.tabletblRaceList.InitVars()
            End If
        End If
        Me.tabletblCompetitionSponsors = CType(MyBase.Tables("tblCompetitionSponsors"), tblCompetitionSponsorsDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblCompetitionSponsors) Is Nothing) Then
                Me.tabletblCompetitionSponsors.InitVars()
            End If
        End If
        Me.tabletblSponsors = CType(MyBase.Tables("tblSponsors"), tblSponsorsDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblSponsors) Is Nothing) Then
                Me.tabletblSponsors.InitVars()
            End If
        End If
        Me.tabletblTrophies = CType(MyBase.Tables("tblTrophies"), tblTrophiesDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblTrophies) Is Nothing) Then
                Me.tabletblTrophies.InitVars()
            End If
        End If
        Me.tableqryEST = CType(MyBase.Tables("qryEST"), qryESTDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqryEST) Is Nothing) Then
                Me.tableqryEST.InitVars()
            End If
        End If
        Me.tableqryRaceEvents = CType(MyBase.Tables("qryRaceEvents"), qryRaceEventsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqryRaceEvents) Is Nothing) Then
                Me.tableqryRaceEvents.InitVars()
            End If
        End If
        Me.tableqryRaceProgress = CType(MyBase.Tables("qryRaceProgress"), qryRaceProgressDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqryRaceProgress) Is Nothing) Then
                Me.tableqryRaceProgress.InitVars()
            End If
        End If
        Me.tableqryCompetitionClubs = CType(MyBase.Tables("qryCompetitionClubs"), qryCompetitionClubsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqryCompetitionClubs) Is Nothing) Then
                Me.tableqryCompetitionClubs.InitVars()
            End If
        End If
        Me.tableqryRaceSchedule = CType(MyBase.Tables("qryRaceSchedule"), qryRaceScheduleDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqryRaceSchedule) Is Nothing) Then
                Me.tableqryRaceSchedule.InitVars()
            End If
        End If
        Me.tableqryCrewDetails = CType(MyBase.Tables("qryCrewDetails"), qryCrewDetailsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqryCrewDetails) Is Nothing) Then
                Me.tableqryCrewDetails.InitVars()
            End If
        End If
        Me.tableqryCompetitorDetails = CType(MyBase.Tables("qryCompetitorDetails"), qryCompetitorDetailsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqryCompetitorDetails) Is Nothing) Then
                Me.tableqryCompetitorDetails.InitVars()
            End If
        End If
        Me.tabletblUsers = CType(MyBase.Tables("tblUsers"), tblUsersDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblUsers) Is Nothing) Then
                Me.tabletblUsers.InitVars()
            End If
        End If
        Me.tablextblCompetitions = CType(MyBase.Tables("xtblCompetitions"), xtblCompetitionsDataTable)
        If (initTable = True) Then
            If (Not (Me.tablextblCompetitions) Is Nothing) Then
                Me.tablextblCompetitions.InitVars()
            End If
        End If
        Me.tableqryNoOppo = CType(MyBase.Tables("qryNoOppo"), qryNoOppoDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqryNoOppo) Is Nothing) Then
                Me.tableqryNoOppo.InitVars()
            End If
        End If
        Me.tableqrySeatsCompetitors = CType(MyBase.Tables("qrySeatsCompetitors"), qrySeatsCompetitorsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableqrySeatsCompetitors) Is Nothing) Then
                Me.tableqrySeatsCompetitors.InitVars()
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

End Class
