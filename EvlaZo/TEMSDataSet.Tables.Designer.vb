Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class TEMSDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblClubListDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblClubListRow)
        
        Private columnClubIndex As Global.System.Data.DataColumn
        
        Private columnClubName As Global.System.Data.DataColumn
        
        Private columnClubListID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblClubList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubListIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubListID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnClubIndex = MyBase.Columns("ClubIndex")
            Me.columnClubName = MyBase.Columns("ClubName")
            Me.columnClubListID = MyBase.Columns("ClubListID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnClubIndex = New Global.System.Data.DataColumn("ClubIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubIndex)
            Me.columnClubName = New Global.System.Data.DataColumn("ClubName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubName)
            Me.columnClubListID = New Global.System.Data.DataColumn("ClubListID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubListID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnClubListID}, true))
            Me.columnClubListID.AutoIncrement = true
            Me.columnClubListID.AutoIncrementSeed = -1
            Me.columnClubListID.AutoIncrementStep = -1
            Me.columnClubListID.AllowDBNull = false
            Me.columnClubListID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblClubListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblClubListRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblCompetitionClubsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblCompetitionClubsRow)
        
        Private columnCompClubID As Global.System.Data.DataColumn
        
        Private columnCompetitionIDCC As Global.System.Data.DataColumn
        
        Private columnClubIndex As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCompetitionClubs"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompClubIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompClubID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionIDCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionIDCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCompClubID = MyBase.Columns("CompClubID")
            Me.columnCompetitionIDCC = MyBase.Columns("CompetitionIDCC")
            Me.columnClubIndex = MyBase.Columns("ClubIndex")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCompClubID = New Global.System.Data.DataColumn("CompClubID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompClubID)
            Me.columnCompetitionIDCC = New Global.System.Data.DataColumn("CompetitionIDCC", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionIDCC)
            Me.columnClubIndex = New Global.System.Data.DataColumn("ClubIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubIndex)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCompClubID}, true))
            Me.columnCompClubID.AllowDBNull = false
            Me.columnCompClubID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblCompetitionClubsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCompetitionClubsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblCompetitionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblCompetitionsRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columncompetition As Global.System.Data.DataColumn
        
        Private columncompetitiondate As Global.System.Data.DataColumn
        
        Private columnCompetitionYear As Global.System.Data.DataColumn
        
        Private columnStartTime As Global.System.Data.DataColumn
        
        Private columnTimeBetween As Global.System.Data.DataColumn
        
        Private columnScheduleCreated As Global.System.Data.DataColumn
        
        Private columnWebID As Global.System.Data.DataColumn
        
        Private columnCompImage As Global.System.Data.DataColumn
        
        Private columnBROEEvents As Global.System.Data.DataColumn
        
        Private columnBROECrews As Global.System.Data.DataColumn
        
        Private columnBROECompetitors As Global.System.Data.DataColumn
        
        Private columnBROEContact As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCompetitions"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BROECompetitorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBROECompetitors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BROEContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBROEContact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BROECrewsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBROECrews
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BROEEventsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBROEEvents
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScheduleCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScheduleCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeBetweenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeBetween
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WebIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWebID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property competitionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompetition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property competitiondateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompetitiondate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columncompetition = MyBase.Columns("competition")
            Me.columncompetitiondate = MyBase.Columns("competitiondate")
            Me.columnCompetitionYear = MyBase.Columns("CompetitionYear")
            Me.columnStartTime = MyBase.Columns("StartTime")
            Me.columnTimeBetween = MyBase.Columns("TimeBetween")
            Me.columnScheduleCreated = MyBase.Columns("ScheduleCreated")
            Me.columnWebID = MyBase.Columns("WebID")
            Me.columnCompImage = MyBase.Columns("CompImage")
            Me.columnBROEEvents = MyBase.Columns("BROEEvents")
            Me.columnBROECrews = MyBase.Columns("BROECrews")
            Me.columnBROECompetitors = MyBase.Columns("BROECompetitors")
            Me.columnBROEContact = MyBase.Columns("BROEContact")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columncompetition = New Global.System.Data.DataColumn("competition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompetition)
            Me.columncompetitiondate = New Global.System.Data.DataColumn("competitiondate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompetitiondate)
            Me.columnCompetitionYear = New Global.System.Data.DataColumn("CompetitionYear", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionYear)
            Me.columnStartTime = New Global.System.Data.DataColumn("StartTime", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartTime)
            Me.columnTimeBetween = New Global.System.Data.DataColumn("TimeBetween", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeBetween)
            Me.columnScheduleCreated = New Global.System.Data.DataColumn("ScheduleCreated", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScheduleCreated)
            Me.columnWebID = New Global.System.Data.DataColumn("WebID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWebID)
            Me.columnCompImage = New Global.System.Data.DataColumn("CompImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompImage)
            Me.columnBROEEvents = New Global.System.Data.DataColumn("BROEEvents", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBROEEvents)
            Me.columnBROECrews = New Global.System.Data.DataColumn("BROECrews", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBROECrews)
            Me.columnBROECompetitors = New Global.System.Data.DataColumn("BROECompetitors", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBROECompetitors)
            Me.columnBROEContact = New Global.System.Data.DataColumn("BROEContact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBROEContact)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblCompetitionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCompetitionsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblCrewListDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblCrewListRow)
        
        Private columncrewrnd As Global.System.Data.DataColumn
        
        Private columnCrewListID As Global.System.Data.DataColumn
        
        Private columnARACrewName As Global.System.Data.DataColumn
        
        Private columnCompetitionID As Global.System.Data.DataColumn
        
        Private columnEventIdentifier As Global.System.Data.DataColumn
        
        Private columnOriginalEventIdentifier As Global.System.Data.DataColumn
        
        Private columnSubmittingClub As Global.System.Data.DataColumn
        
        Private columnDateSubmitted As Global.System.Data.DataColumn
        
        Private columnPaid As Global.System.Data.DataColumn
        
        Private columnPaidDate As Global.System.Data.DataColumn
        
        Private columnWithdrawn As Global.System.Data.DataColumn
        
        Private columnScratched As Global.System.Data.DataColumn
        
        Private columnOARAAccepted As Global.System.Data.DataColumn
        
        Private columnRefunded As Global.System.Data.DataColumn
        
        Private columnRejected As Global.System.Data.DataColumn
        
        Private columnComposite As Global.System.Data.DataColumn
        
        Private columnCrewNotes As Global.System.Data.DataColumn
        
        Private columnRegistered As Global.System.Data.DataColumn
        
        Private columnCrewStr As Global.System.Data.DataColumn
        
        Private columnCrewCost As Global.System.Data.DataColumn
        
        Private columnSAID As Global.System.Data.DataColumn
        
        Private columnEMID As Global.System.Data.DataColumn
        
        Private columnCrewNo As Global.System.Data.DataColumn
        
        Private columnPaymentType As Global.System.Data.DataColumn
        
        Private columnBoatID As Global.System.Data.DataColumn
        
        Private columnDivisionAssigned As Global.System.Data.DataColumn
        
        Private columnARACrewIDCL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCrewList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewIDCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewIDCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BoatIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoatID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompositeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComposite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewListIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewListID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewStrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewStr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateSubmittedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateSubmitted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DivisionAssignedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivisionAssigned
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventIdentifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OARAAcceptedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOARAAccepted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OriginalEventIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalEventIdentifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaidDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaidDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaymentTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RefundedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefunded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RegisteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RejectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRejected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScratchedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScratched
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittingClubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmittingClub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WithdrawnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWithdrawn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property crewrndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncrewrnd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncrewrnd = MyBase.Columns("crewrnd")
            Me.columnCrewListID = MyBase.Columns("CrewListID")
            Me.columnARACrewName = MyBase.Columns("ARACrewName")
            Me.columnCompetitionID = MyBase.Columns("CompetitionID")
            Me.columnEventIdentifier = MyBase.Columns("EventIdentifier")
            Me.columnOriginalEventIdentifier = MyBase.Columns("OriginalEventIdentifier")
            Me.columnSubmittingClub = MyBase.Columns("SubmittingClub")
            Me.columnDateSubmitted = MyBase.Columns("DateSubmitted")
            Me.columnPaid = MyBase.Columns("Paid")
            Me.columnPaidDate = MyBase.Columns("PaidDate")
            Me.columnWithdrawn = MyBase.Columns("Withdrawn")
            Me.columnScratched = MyBase.Columns("Scratched")
            Me.columnOARAAccepted = MyBase.Columns("OARAAccepted")
            Me.columnRefunded = MyBase.Columns("Refunded")
            Me.columnRejected = MyBase.Columns("Rejected")
            Me.columnComposite = MyBase.Columns("Composite")
            Me.columnCrewNotes = MyBase.Columns("CrewNotes")
            Me.columnRegistered = MyBase.Columns("Registered")
            Me.columnCrewStr = MyBase.Columns("CrewStr")
            Me.columnCrewCost = MyBase.Columns("CrewCost")
            Me.columnSAID = MyBase.Columns("SAID")
            Me.columnEMID = MyBase.Columns("EMID")
            Me.columnCrewNo = MyBase.Columns("CrewNo")
            Me.columnPaymentType = MyBase.Columns("PaymentType")
            Me.columnBoatID = MyBase.Columns("BoatID")
            Me.columnDivisionAssigned = MyBase.Columns("DivisionAssigned")
            Me.columnARACrewIDCL = MyBase.Columns("ARACrewIDCL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columncrewrnd = New Global.System.Data.DataColumn("crewrnd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncrewrnd)
            Me.columnCrewListID = New Global.System.Data.DataColumn("CrewListID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewListID)
            Me.columnARACrewName = New Global.System.Data.DataColumn("ARACrewName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewName)
            Me.columnCompetitionID = New Global.System.Data.DataColumn("CompetitionID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionID)
            Me.columnEventIdentifier = New Global.System.Data.DataColumn("EventIdentifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventIdentifier)
            Me.columnOriginalEventIdentifier = New Global.System.Data.DataColumn("OriginalEventIdentifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalEventIdentifier)
            Me.columnSubmittingClub = New Global.System.Data.DataColumn("SubmittingClub", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmittingClub)
            Me.columnDateSubmitted = New Global.System.Data.DataColumn("DateSubmitted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateSubmitted)
            Me.columnPaid = New Global.System.Data.DataColumn("Paid", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid)
            Me.columnPaidDate = New Global.System.Data.DataColumn("PaidDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaidDate)
            Me.columnWithdrawn = New Global.System.Data.DataColumn("Withdrawn", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWithdrawn)
            Me.columnScratched = New Global.System.Data.DataColumn("Scratched", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScratched)
            Me.columnOARAAccepted = New Global.System.Data.DataColumn("OARAAccepted", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOARAAccepted)
            Me.columnRefunded = New Global.System.Data.DataColumn("Refunded", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefunded)
            Me.columnRejected = New Global.System.Data.DataColumn("Rejected", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRejected)
            Me.columnComposite = New Global.System.Data.DataColumn("Composite", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComposite)
            Me.columnCrewNotes = New Global.System.Data.DataColumn("CrewNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNotes)
            Me.columnRegistered = New Global.System.Data.DataColumn("Registered", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistered)
            Me.columnCrewStr = New Global.System.Data.DataColumn("CrewStr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewStr)
            Me.columnCrewCost = New Global.System.Data.DataColumn("CrewCost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewCost)
            Me.columnSAID = New Global.System.Data.DataColumn("SAID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAID)
            Me.columnEMID = New Global.System.Data.DataColumn("EMID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMID)
            Me.columnCrewNo = New Global.System.Data.DataColumn("CrewNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNo)
            Me.columnPaymentType = New Global.System.Data.DataColumn("PaymentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentType)
            Me.columnBoatID = New Global.System.Data.DataColumn("BoatID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoatID)
            Me.columnDivisionAssigned = New Global.System.Data.DataColumn("DivisionAssigned", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivisionAssigned)
            Me.columnARACrewIDCL = New Global.System.Data.DataColumn("ARACrewIDCL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewIDCL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCrewListID}, true))
            Me.columnCrewListID.AutoIncrement = true
            Me.columnCrewListID.AutoIncrementSeed = -1
            Me.columnCrewListID.AutoIncrementStep = -1
            Me.columnCrewListID.AllowDBNull = false
            Me.columnCrewListID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblCrewListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCrewListRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblEventListDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblEventListRow)
        
        Private columnEventNo As Global.System.Data.DataColumn
        
        Private columnEventName As Global.System.Data.DataColumn
        
        Private columnEventIdentifierEL As Global.System.Data.DataColumn
        
        Private columnFinalOrder As Global.System.Data.DataColumn
        
        Private columnCompetitionID As Global.System.Data.DataColumn
        
        Private columnNumberRowers As Global.System.Data.DataColumn
        
        Private columnEventType As Global.System.Data.DataColumn
        
        Private columnGender As Global.System.Data.DataColumn
        
        Private columnSculling As Global.System.Data.DataColumn
        
        Private columnCoxedEvent As Global.System.Data.DataColumn
        
        Private columnARACrewStatus As Global.System.Data.DataColumn
        
        Private columnMinAge As Global.System.Data.DataColumn
        
        Private columnMaxAge As Global.System.Data.DataColumn
        
        Private columnSubCat As Global.System.Data.DataColumn
        
        Private columnDrawString As Global.System.Data.DataColumn
        
        Private columnPageIndex As Global.System.Data.DataColumn
        
        Private columnLightweight As Global.System.Data.DataColumn
        
        Private columnBoatName As Global.System.Data.DataColumn
        
        Private columnDrawType As Global.System.Data.DataColumn
        
        Private columnFinalTime As Global.System.Data.DataColumn
        
        Private columnEventID As Global.System.Data.DataColumn
        
        Private columnTrophyIDEL As Global.System.Data.DataColumn
        
        Private columnSponsorIDEL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblEventList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BoatNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoatName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoxedEventColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoxedEvent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DrawStringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrawString
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DrawTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrawType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventIdentifierELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventIdentifierEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FinalOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FinalTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LightweightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLightweight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumberRowersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberRowers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PageIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPageIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScullingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSculling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorIDELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorIDEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubCatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubCat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrophyIDELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrophyIDEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEventNo = MyBase.Columns("EventNo")
            Me.columnEventName = MyBase.Columns("EventName")
            Me.columnEventIdentifierEL = MyBase.Columns("EventIdentifierEL")
            Me.columnFinalOrder = MyBase.Columns("FinalOrder")
            Me.columnCompetitionID = MyBase.Columns("CompetitionID")
            Me.columnNumberRowers = MyBase.Columns("NumberRowers")
            Me.columnEventType = MyBase.Columns("EventType")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnSculling = MyBase.Columns("Sculling")
            Me.columnCoxedEvent = MyBase.Columns("CoxedEvent")
            Me.columnARACrewStatus = MyBase.Columns("ARACrewStatus")
            Me.columnMinAge = MyBase.Columns("MinAge")
            Me.columnMaxAge = MyBase.Columns("MaxAge")
            Me.columnSubCat = MyBase.Columns("SubCat")
            Me.columnDrawString = MyBase.Columns("DrawString")
            Me.columnPageIndex = MyBase.Columns("PageIndex")
            Me.columnLightweight = MyBase.Columns("Lightweight")
            Me.columnBoatName = MyBase.Columns("BoatName")
            Me.columnDrawType = MyBase.Columns("DrawType")
            Me.columnFinalTime = MyBase.Columns("FinalTime")
            Me.columnEventID = MyBase.Columns("EventID")
            Me.columnTrophyIDEL = MyBase.Columns("TrophyIDEL")
            Me.columnSponsorIDEL = MyBase.Columns("SponsorIDEL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEventNo = New Global.System.Data.DataColumn("EventNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventNo)
            Me.columnEventName = New Global.System.Data.DataColumn("EventName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventName)
            Me.columnEventIdentifierEL = New Global.System.Data.DataColumn("EventIdentifierEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventIdentifierEL)
            Me.columnFinalOrder = New Global.System.Data.DataColumn("FinalOrder", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalOrder)
            Me.columnCompetitionID = New Global.System.Data.DataColumn("CompetitionID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionID)
            Me.columnNumberRowers = New Global.System.Data.DataColumn("NumberRowers", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberRowers)
            Me.columnEventType = New Global.System.Data.DataColumn("EventType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventType)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnSculling = New Global.System.Data.DataColumn("Sculling", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSculling)
            Me.columnCoxedEvent = New Global.System.Data.DataColumn("CoxedEvent", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoxedEvent)
            Me.columnARACrewStatus = New Global.System.Data.DataColumn("ARACrewStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewStatus)
            Me.columnMinAge = New Global.System.Data.DataColumn("MinAge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAge)
            Me.columnMaxAge = New Global.System.Data.DataColumn("MaxAge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxAge)
            Me.columnSubCat = New Global.System.Data.DataColumn("SubCat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCat)
            Me.columnDrawString = New Global.System.Data.DataColumn("DrawString", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrawString)
            Me.columnPageIndex = New Global.System.Data.DataColumn("PageIndex", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageIndex)
            Me.columnLightweight = New Global.System.Data.DataColumn("Lightweight", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLightweight)
            Me.columnBoatName = New Global.System.Data.DataColumn("BoatName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoatName)
            Me.columnDrawType = New Global.System.Data.DataColumn("DrawType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrawType)
            Me.columnFinalTime = New Global.System.Data.DataColumn("FinalTime", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalTime)
            Me.columnEventID = New Global.System.Data.DataColumn("EventID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventID)
            Me.columnTrophyIDEL = New Global.System.Data.DataColumn("TrophyIDEL", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrophyIDEL)
            Me.columnSponsorIDEL = New Global.System.Data.DataColumn("SponsorIDEL", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorIDEL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEventID}, true))
            Me.columnEventID.AllowDBNull = false
            Me.columnEventID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblEventListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEventListRow)
        End Function
    End Class
    
    Partial Public Class tblImportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblImport"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AllowQualifyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowQualify
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BespokeClassificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBespokeClassification
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BoatNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoatName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BowNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBowNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoachColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoach
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCox
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoxedEventColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoxedEvent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewPriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewPriority
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateSubmittedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateSubmitted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DofBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmergencyContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmergencyContact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmergencyContactEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmergencyContactEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmergencyContactMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmergencyContactMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventIdentifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FirstNamesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstNames
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImportIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImportedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImported
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LightweightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLightweight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembersClubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembersClub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembersClubIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembersClubIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembershipNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembershipNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumberRowersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberRowers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OARAAcceptedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOARAAccepted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaidDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaidDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RefundedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefunded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RejectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRejected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowingPointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowingPoints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScratchedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScratched
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScullingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSculling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScullingPointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScullingPoints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubCatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubCat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittingClubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmittingClub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittingClubIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmittingClubIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittingOARAAdministratorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmittingOARAAdministrator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittingOARAAdministratorEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmittingOARAAdministratorEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittingOARAAdministratorHomePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmittingOARAAdministratorHomePhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittingOARAAdministratorMobilePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmittingOARAAdministratorMobilePhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittingOARAAdministratorWorkPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmittingOARAAdministratorWorkPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WithdrawnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWithdrawn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnImportID = New Global.System.Data.DataColumn("ImportID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportID)
            Me.columnCompetitionID = New Global.System.Data.DataColumn("CompetitionID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionID)
            Me.columnCompetitionYear = New Global.System.Data.DataColumn("CompetitionYear", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionYear)
            Me.columnImported = New Global.System.Data.DataColumn("Imported", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImported)
            Me.columnNumberRowers = New Global.System.Data.DataColumn("NumberRowers", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberRowers)
            Me.columnSculling = New Global.System.Data.DataColumn("Sculling", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSculling)
            Me.columnCoxedEvent = New Global.System.Data.DataColumn("CoxedEvent", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoxedEvent)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnEventType = New Global.System.Data.DataColumn("EventType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventType)
            Me.columnMaxAge = New Global.System.Data.DataColumn("MaxAge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxAge)
            Me.columnSubCat = New Global.System.Data.DataColumn("SubCat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCat)
            Me.columnMinAge = New Global.System.Data.DataColumn("MinAge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAge)
            Me.columnARACrewStatus = New Global.System.Data.DataColumn("ARACrewStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewStatus)
            Me.columnLightweight = New Global.System.Data.DataColumn("Lightweight", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLightweight)
            Me.columnBespokeClassification = New Global.System.Data.DataColumn("BespokeClassification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBespokeClassification)
            Me.columnBoatName = New Global.System.Data.DataColumn("BoatName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoatName)
            Me.columnAllowQualify = New Global.System.Data.DataColumn("AllowQualify", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowQualify)
            Me.columnEventIdentifier = New Global.System.Data.DataColumn("EventIdentifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventIdentifier)
            Me.columnSubmittingClub = New Global.System.Data.DataColumn("SubmittingClub", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmittingClub)
            Me.columnSubmittingClubIndex = New Global.System.Data.DataColumn("SubmittingClubIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmittingClubIndex)
            Me.columnARACrewID = New Global.System.Data.DataColumn("ARACrewID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewID)
            Me.columnARACrewName = New Global.System.Data.DataColumn("ARACrewName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewName)
            Me.columnCrewPriority = New Global.System.Data.DataColumn("CrewPriority", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewPriority)
            Me.columnBowNo = New Global.System.Data.DataColumn("BowNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBowNo)
            Me.columnSurname = New Global.System.Data.DataColumn("Surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurname)
            Me.columnFirstNames = New Global.System.Data.DataColumn("FirstNames", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstNames)
            Me.columnDofB = New Global.System.Data.DataColumn("DofB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofB)
            Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight)
            Me.columnRowingPoints = New Global.System.Data.DataColumn("RowingPoints", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowingPoints)
            Me.columnScullingPoints = New Global.System.Data.DataColumn("ScullingPoints", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScullingPoints)
            Me.columnCox = New Global.System.Data.DataColumn("Cox", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCox)
            Me.columnMembershipNo = New Global.System.Data.DataColumn("MembershipNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembershipNo)
            Me.columnMembersClub = New Global.System.Data.DataColumn("MembersClub", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembersClub)
            Me.columnMembersClubIndex = New Global.System.Data.DataColumn("MembersClubIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembersClubIndex)
            Me.columnDateSubmitted = New Global.System.Data.DataColumn("DateSubmitted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateSubmitted)
            Me.columnPaid = New Global.System.Data.DataColumn("Paid", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid)
            Me.columnPaidDate = New Global.System.Data.DataColumn("PaidDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaidDate)
            Me.columnWithdrawn = New Global.System.Data.DataColumn("Withdrawn", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWithdrawn)
            Me.columnScratched = New Global.System.Data.DataColumn("Scratched", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScratched)
            Me.columnOARAAccepted = New Global.System.Data.DataColumn("OARAAccepted", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOARAAccepted)
            Me.columnRefunded = New Global.System.Data.DataColumn("Refunded", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefunded)
            Me.columnRejected = New Global.System.Data.DataColumn("Rejected", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRejected)
            Me.columnEmergencyContact = New Global.System.Data.DataColumn("EmergencyContact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmergencyContact)
            Me.columnEmergencyContactMobile = New Global.System.Data.DataColumn("EmergencyContactMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmergencyContactMobile)
            Me.columnEmergencyContactEmail = New Global.System.Data.DataColumn("EmergencyContactEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmergencyContactEmail)
            Me.columnSubmittingOARAAdministrator = New Global.System.Data.DataColumn("SubmittingOARAAdministrator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmittingOARAAdministrator)
            Me.columnSubmittingOARAAdministratorHomePhone = New Global.System.Data.DataColumn("SubmittingOARAAdministratorHomePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmittingOARAAdministratorHomePhone)
            Me.columnSubmittingOARAAdministratorWorkPhone = New Global.System.Data.DataColumn("SubmittingOARAAdministratorWorkPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmittingOARAAdministratorWorkPhone)
            Me.columnSubmittingOARAAdministratorMobilePhone = New Global.System.Data.DataColumn("SubmittingOARAAdministratorMobilePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmittingOARAAdministratorMobilePhone)
            Me.columnSubmittingOARAAdministratorEmail = New Global.System.Data.DataColumn("SubmittingOARAAdministratorEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmittingOARAAdministratorEmail)
            Me.columnCoach = New Global.System.Data.DataColumn("Coach", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoach)
            Me.columnBoatingPermissionClub = New Global.System.Data.DataColumn("BoatingPermissionClub", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoatingPermissionClub)
            Me.columnBoatingPermissionClubIndex = New Global.System.Data.DataColumn("BoatingPermissionClubIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoatingPermissionClubIndex)
            Me.columnComposite = New Global.System.Data.DataColumn("Composite", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComposite)
            Me.columnCrewNotes = New Global.System.Data.DataColumn("CrewNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNotes)
            Me.columnRowingPointsNo = New Global.System.Data.DataColumn("RowingPointsNo", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowingPointsNo)
            Me.columnScullingPointsNo = New Global.System.Data.DataColumn("ScullingPointsNo", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScullingPointsNo)
            Me.columnBROEEventID = New Global.System.Data.DataColumn("BROEEventID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBROEEventID)
            Me.columnCustomEventID = New Global.System.Data.DataColumn("CustomEventID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomEventID)
            Me.columnEventInfo = New Global.System.Data.DataColumn("EventInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventInfo)
            Me.columnEventNotes = New Global.System.Data.DataColumn("EventNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventNotes)
            Me.columnCompositeCode = New Global.System.Data.DataColumn("CompositeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompositeCode)
            Me.columnEntriesSecName = New Global.System.Data.DataColumn("EntriesSecName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntriesSecName)
            Me.columnEntriesSecEmail = New Global.System.Data.DataColumn("EntriesSecEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntriesSecEmail)
            Me.columnClubNotes = New Global.System.Data.DataColumn("ClubNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubNotes)
            Me.columnCompetitionNotes = New Global.System.Data.DataColumn("CompetitionNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionNotes)
            Me.columnBoatID = New Global.System.Data.DataColumn("BoatID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoatID)
            Me.columnBoatCode = New Global.System.Data.DataColumn("BoatCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoatCode)
            Me.columnDivisionAssigned = New Global.System.Data.DataColumn("DivisionAssigned", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivisionAssigned)
            Me.columnEmergencyContactHome = New Global.System.Data.DataColumn("EmergencyContactHome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmergencyContactHome)
            Me.columnEmergencyContactWork = New Global.System.Data.DataColumn("EmergencyContactWork", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmergencyContactWork)
            Me.columnPaymentType = New Global.System.Data.DataColumn("PaymentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentType)
            Me.columnCrewBoatName = New Global.System.Data.DataColumn("CrewBoatName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewBoatName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnImportID}, true))
            Me.columnImportID.AllowDBNull = false
            Me.columnImportID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblImportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblImportRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblMembersDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnMembershipNo As Global.System.Data.DataColumn
        
        Private columnMemberFirstName As Global.System.Data.DataColumn
        
        Private columnMemberLastName As Global.System.Data.DataColumn
        
        Private columnMemberDOB As Global.System.Data.DataColumn
        
        Private columnScullingPointsNo As Global.System.Data.DataColumn
        
        Private columnRowingPointsNo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblMembers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnMembershipNo = MyBase.Columns("MembershipNo")
            Me.columnMemberFirstName = MyBase.Columns("MemberFirstName")
            Me.columnMemberLastName = MyBase.Columns("MemberLastName")
            Me.columnMemberDOB = MyBase.Columns("MemberDOB")
            Me.columnScullingPointsNo = MyBase.Columns("ScullingPointsNo")
            Me.columnRowingPointsNo = MyBase.Columns("RowingPointsNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnMembershipNo = New Global.System.Data.DataColumn("MembershipNo", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembershipNo)
            Me.columnMemberFirstName = New Global.System.Data.DataColumn("MemberFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberFirstName)
            Me.columnMemberLastName = New Global.System.Data.DataColumn("MemberLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberLastName)
            Me.columnMemberDOB = New Global.System.Data.DataColumn("MemberDOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberDOB)
            Me.columnScullingPointsNo = New Global.System.Data.DataColumn("ScullingPointsNo", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScullingPointsNo)
            Me.columnRowingPointsNo = New Global.System.Data.DataColumn("RowingPointsNo", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowingPointsNo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblMembershipDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
        
        Private columnMembershipID As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnMembershipNoFull As Global.System.Data.DataColumn
        
        Private columnExpiryYear As Global.System.Data.DataColumn
        
        Private columnExpiryMonth As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblMembership"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembershipIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembershipID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMembershipID = MyBase.Columns("MembershipID")
            Me.columnID = MyBase.Columns("ID")
            Me.columnMembershipNoFull = MyBase.Columns("MembershipNoFull")
            Me.columnExpiryYear = MyBase.Columns("ExpiryYear")
            Me.columnExpiryMonth = MyBase.Columns("ExpiryMonth")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMembershipID = New Global.System.Data.DataColumn("MembershipID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembershipID)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnMembershipNoFull = New Global.System.Data.DataColumn("MembershipNoFull", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembershipNoFull)
            Me.columnExpiryYear = New Global.System.Data.DataColumn("ExpiryYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiryYear)
            Me.columnExpiryMonth = New Global.System.Data.DataColumn("ExpiryMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiryMonth)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblSAContactDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSAContactRow)
        
        Private columnClubIndexSAC As Global.System.Data.DataColumn
        
        Private columnCompetitionID As Global.System.Data.DataColumn
        
        Private columnSAEmail As Global.System.Data.DataColumn
        
        Private columnSAHome As Global.System.Data.DataColumn
        
        Private columnSAMobile As Global.System.Data.DataColumn
        
        Private columnSAName As Global.System.Data.DataColumn
        
        Private columnSAWork As Global.System.Data.DataColumn
        
        Private columnSAContactID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSAContact"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubIndexSACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubIndexSAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAHomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAHome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SANameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnClubIndexSAC = MyBase.Columns("ClubIndexSAC")
            Me.columnCompetitionID = MyBase.Columns("CompetitionID")
            Me.columnSAEmail = MyBase.Columns("SAEmail")
            Me.columnSAHome = MyBase.Columns("SAHome")
            Me.columnSAMobile = MyBase.Columns("SAMobile")
            Me.columnSAName = MyBase.Columns("SAName")
            Me.columnSAWork = MyBase.Columns("SAWork")
            Me.columnSAContactID = MyBase.Columns("SAContactID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnClubIndexSAC = New Global.System.Data.DataColumn("ClubIndexSAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubIndexSAC)
            Me.columnCompetitionID = New Global.System.Data.DataColumn("CompetitionID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionID)
            Me.columnSAEmail = New Global.System.Data.DataColumn("SAEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAEmail)
            Me.columnSAHome = New Global.System.Data.DataColumn("SAHome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAHome)
            Me.columnSAMobile = New Global.System.Data.DataColumn("SAMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAMobile)
            Me.columnSAName = New Global.System.Data.DataColumn("SAName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAName)
            Me.columnSAWork = New Global.System.Data.DataColumn("SAWork", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAWork)
            Me.columnSAContactID = New Global.System.Data.DataColumn("SAContactID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAContactID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSAContactID}, true))
            Me.columnSAContactID.AutoIncrement = true
            Me.columnSAContactID.AutoIncrementSeed = -1
            Me.columnSAContactID.AutoIncrementStep = -1
            Me.columnSAContactID.AllowDBNull = false
            Me.columnSAContactID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSAContactRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSAContactRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblSeatsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSeatsRow)
        
        Private columnCrewID As Global.System.Data.DataColumn
        
        Private columnOrigBowNo As Global.System.Data.DataColumn
        
        Private columnBowNo As Global.System.Data.DataColumn
        
        Private columnMembershipNoS As Global.System.Data.DataColumn
        
        Private columnARACrewIDS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSeats"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewIDSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewIDS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BowNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBowNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembershipNoSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembershipNoS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OrigBowNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigBowNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCrewID = MyBase.Columns("CrewID")
            Me.columnOrigBowNo = MyBase.Columns("OrigBowNo")
            Me.columnBowNo = MyBase.Columns("BowNo")
            Me.columnMembershipNoS = MyBase.Columns("MembershipNoS")
            Me.columnARACrewIDS = MyBase.Columns("ARACrewIDS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCrewID = New Global.System.Data.DataColumn("CrewID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewID)
            Me.columnOrigBowNo = New Global.System.Data.DataColumn("OrigBowNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigBowNo)
            Me.columnBowNo = New Global.System.Data.DataColumn("BowNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBowNo)
            Me.columnMembershipNoS = New Global.System.Data.DataColumn("MembershipNoS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembershipNoS)
            Me.columnARACrewIDS = New Global.System.Data.DataColumn("ARACrewIDS", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewIDS)
            Me.columnMembershipNoS.AllowDBNull = false
            Me.columnARACrewIDS.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSeatsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSeatsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class qryExistingCrewsDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryExistingCrewsRow)
        
        Private columnARACrewIDS As Global.System.Data.DataColumn
        
        Private columnMembershipNo As Global.System.Data.DataColumn
        
        Private columnBowNo As Global.System.Data.DataColumn
        
        Private columnCrewID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryExistingCrews"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewIDSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewIDS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BowNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBowNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembershipNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembershipNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnARACrewIDS = MyBase.Columns("ARACrewIDS")
            Me.columnMembershipNo = MyBase.Columns("MembershipNo")
            Me.columnBowNo = MyBase.Columns("BowNo")
            Me.columnCrewID = MyBase.Columns("CrewID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnARACrewIDS = New Global.System.Data.DataColumn("ARACrewIDS", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewIDS)
            Me.columnMembershipNo = New Global.System.Data.DataColumn("MembershipNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembershipNo)
            Me.columnBowNo = New Global.System.Data.DataColumn("BowNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBowNo)
            Me.columnCrewID = New Global.System.Data.DataColumn("CrewID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewID)
            Me.columnARACrewIDS.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryExistingCrewsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryExistingCrewsRow)
        End Function
    End Class
    
    Partial Public Class qryImportDataTable
        
        Private columnImportID As Global.System.Data.DataColumn
        
        Private columnCompetitionID As Global.System.Data.DataColumn
        
        Private columnCompetitionYear As Global.System.Data.DataColumn
        
        Private columnImported As Global.System.Data.DataColumn
        
        Private columnNumberRowers As Global.System.Data.DataColumn
        
        Private columnSculling As Global.System.Data.DataColumn
        
        Private columnCoxedEvent As Global.System.Data.DataColumn
        
        Private columnGender As Global.System.Data.DataColumn
        
        Private columnEventType As Global.System.Data.DataColumn
        
        Private columnMaxAge As Global.System.Data.DataColumn
        
        Private columnSubCat As Global.System.Data.DataColumn
        
        Private columnMinAge As Global.System.Data.DataColumn
        
        Private columnARACrewStatus As Global.System.Data.DataColumn
        
        Private columnLightweight As Global.System.Data.DataColumn
        
        Private columnBespokeClassification As Global.System.Data.DataColumn
        
        Private columnBoatName As Global.System.Data.DataColumn
        
        Private columnAllowQualify As Global.System.Data.DataColumn
        
        Private columnEventIdentifier As Global.System.Data.DataColumn
        
        Private columnSubmittingClub As Global.System.Data.DataColumn
        
        Private columnSubmittingClubIndex As Global.System.Data.DataColumn
        
        Private columnARACrewID As Global.System.Data.DataColumn
        
        Private columnARACrewName As Global.System.Data.DataColumn
        
        Private columnCrewPriority As Global.System.Data.DataColumn
        
        Private columnBowNo As Global.System.Data.DataColumn
        
        Private columnSurname As Global.System.Data.DataColumn
        
        Private columnFirstNames As Global.System.Data.DataColumn
        
        Private columnDofB As Global.System.Data.DataColumn
        
        Private columnWeight As Global.System.Data.DataColumn
        
        Private columnRowingPoints As Global.System.Data.DataColumn
        
        Private columnScullingPoints As Global.System.Data.DataColumn
        
        Private columnCox As Global.System.Data.DataColumn
        
        Private columnMembershipNo As Global.System.Data.DataColumn
        
        Private columnMembersClub As Global.System.Data.DataColumn
        
        Private columnMembersClubIndex As Global.System.Data.DataColumn
        
        Private columnDateSubmitted As Global.System.Data.DataColumn
        
        Private columnPaid As Global.System.Data.DataColumn
        
        Private columnPaidDate As Global.System.Data.DataColumn
        
        Private columnWithdrawn As Global.System.Data.DataColumn
        
        Private columnScratched As Global.System.Data.DataColumn
        
        Private columnOARAAccepted As Global.System.Data.DataColumn
        
        Private columnRefunded As Global.System.Data.DataColumn
        
        Private columnRejected As Global.System.Data.DataColumn
        
        Private columnEmergencyContact As Global.System.Data.DataColumn
        
        Private columnEmergencyContactMobile As Global.System.Data.DataColumn
        
        Private columnEmergencyContactEmail As Global.System.Data.DataColumn
        
        Private columnSubmittingOARAAdministrator As Global.System.Data.DataColumn
        
        Private columnSubmittingOARAAdministratorHomePhone As Global.System.Data.DataColumn
        
        Private columnSubmittingOARAAdministratorWorkPhone As Global.System.Data.DataColumn
        
        Private columnSubmittingOARAAdministratorMobilePhone As Global.System.Data.DataColumn
        
        Private columnSubmittingOARAAdministratorEmail As Global.System.Data.DataColumn
        
        Private columnCoach As Global.System.Data.DataColumn
        
        Private columnBoatingPermissionClub As Global.System.Data.DataColumn
        
        Private columnBoatingPermissionClubIndex As Global.System.Data.DataColumn
        
        Private columnComposite As Global.System.Data.DataColumn
        
        Private columnCrewNotes As Global.System.Data.DataColumn
        
        Private columnRowingPointsNo As Global.System.Data.DataColumn
        
        Private columnScullingPointsNo As Global.System.Data.DataColumn
        
        Private columnMembershipNoPre As Global.System.Data.DataColumn
        
        Private columnMembershipNoSuf As Global.System.Data.DataColumn
        
        Private columnMembershipExprYear As Global.System.Data.DataColumn
        
        Private columnMembershipExprMon As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryImport"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AllowQualifyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowQualify
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BespokeClassificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBespokeClassification
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BoatNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoatName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BoatingPermissionClubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoatingPermissionClub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BoatingPermissionClubIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoatingPermissionClubIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BowNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBowNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoachColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoach
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompositeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComposite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCox
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoxedEventColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoxedEvent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewPriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewPriority
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateSubmittedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateSubmitted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DofBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmergencyContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmergencyContact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmergencyContactEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmergencyContactEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmergencyContactMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmergencyContactMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventIdentifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FirstNamesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstNames
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImportIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ImportedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImported
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LightweightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLightweight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembersClubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembersClub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembersClubIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembersClubIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembershipNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembershipNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembershipNoPreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembershipNoPre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumberRowersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberRowers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OARAAcceptedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOARAAccepted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaidDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaidDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RefundedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefunded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RejectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRejected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowingPointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowingPoints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowingPointsNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowingPointsNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScratchedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScratched
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScullingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSculling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScullingPointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScullingPoints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScullingPointsNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScullingPointsNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubCatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubCat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittingClubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmittingClub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittingClubIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmittingClubIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittingOARAAdministratorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmittingOARAAdministrator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittingOARAAdministratorEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmittingOARAAdministratorEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittingOARAAdministratorHomePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmittingOARAAdministratorHomePhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittingOARAAdministratorMobilePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmittingOARAAdministratorMobilePhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittingOARAAdministratorWorkPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmittingOARAAdministratorWorkPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WithdrawnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWithdrawn
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class qrySeatsSubsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
        
        Private columnCrewID As Global.System.Data.DataColumn
        
        Private columnOrigBowNo As Global.System.Data.DataColumn
        
        Private columnBowNo As Global.System.Data.DataColumn
        
        Private columnMembershipNoS As Global.System.Data.DataColumn
        
        Private columnARACrewIDS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qrySeatsSubs"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCrewID = MyBase.Columns("CrewID")
            Me.columnOrigBowNo = MyBase.Columns("OrigBowNo")
            Me.columnBowNo = MyBase.Columns("BowNo")
            Me.columnMembershipNoS = MyBase.Columns("MembershipNoS")
            Me.columnARACrewIDS = MyBase.Columns("ARACrewIDS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCrewID = New Global.System.Data.DataColumn("CrewID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewID)
            Me.columnOrigBowNo = New Global.System.Data.DataColumn("OrigBowNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigBowNo)
            Me.columnBowNo = New Global.System.Data.DataColumn("BowNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBowNo)
            Me.columnMembershipNoS = New Global.System.Data.DataColumn("MembershipNoS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembershipNoS)
            Me.columnARACrewIDS = New Global.System.Data.DataColumn("ARACrewIDS", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewIDS)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class qryCrewCountDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryCrewCountRow)
        
        Private columnOARAAccepted As Global.System.Data.DataColumn
        
        Private columnRefunded As Global.System.Data.DataColumn
        
        Private columnRejected As Global.System.Data.DataColumn
        
        Private columnCrewCount As Global.System.Data.DataColumn
        
        Private columnARACrewIDCL As Global.System.Data.DataColumn
        
        Private columnCompetitionID As Global.System.Data.DataColumn
        
        Private columnEventIdentifier As Global.System.Data.DataColumn
        
        Private columnScratched As Global.System.Data.DataColumn
        
        Private columnWithdrawn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryCrewCount"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewIDCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewIDCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventIdentifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OARAAcceptedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOARAAccepted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RefundedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefunded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RejectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRejected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScratchedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScratched
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WithdrawnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWithdrawn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOARAAccepted = MyBase.Columns("OARAAccepted")
            Me.columnRefunded = MyBase.Columns("Refunded")
            Me.columnRejected = MyBase.Columns("Rejected")
            Me.columnCrewCount = MyBase.Columns("CrewCount")
            Me.columnARACrewIDCL = MyBase.Columns("ARACrewIDCL")
            Me.columnCompetitionID = MyBase.Columns("CompetitionID")
            Me.columnEventIdentifier = MyBase.Columns("EventIdentifier")
            Me.columnScratched = MyBase.Columns("Scratched")
            Me.columnWithdrawn = MyBase.Columns("Withdrawn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOARAAccepted = New Global.System.Data.DataColumn("OARAAccepted", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOARAAccepted)
            Me.columnRefunded = New Global.System.Data.DataColumn("Refunded", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefunded)
            Me.columnRejected = New Global.System.Data.DataColumn("Rejected", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRejected)
            Me.columnCrewCount = New Global.System.Data.DataColumn("CrewCount", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewCount)
            Me.columnARACrewIDCL = New Global.System.Data.DataColumn("ARACrewIDCL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewIDCL)
            Me.columnCompetitionID = New Global.System.Data.DataColumn("CompetitionID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionID)
            Me.columnEventIdentifier = New Global.System.Data.DataColumn("EventIdentifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventIdentifier)
            Me.columnScratched = New Global.System.Data.DataColumn("Scratched", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScratched)
            Me.columnWithdrawn = New Global.System.Data.DataColumn("Withdrawn", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWithdrawn)
            Me.columnCrewCount.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryCrewCountRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryCrewCountRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class qryEntriesCrewCountDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryEntriesCrewCountRow)
        
        Private columnEventID As Global.System.Data.DataColumn
        
        Private columnEventNo As Global.System.Data.DataColumn
        
        Private columnEventName As Global.System.Data.DataColumn
        
        Private columnEventIdentifierEL As Global.System.Data.DataColumn
        
        Private columnFinalOrder As Global.System.Data.DataColumn
        
        Private columnCompetitionID As Global.System.Data.DataColumn
        
        Private columnNumberRowers As Global.System.Data.DataColumn
        
        Private columnEventType As Global.System.Data.DataColumn
        
        Private columnGender As Global.System.Data.DataColumn
        
        Private columnSculling As Global.System.Data.DataColumn
        
        Private columnCoxedEvent As Global.System.Data.DataColumn
        
        Private columnARACrewStatus As Global.System.Data.DataColumn
        
        Private columnMinAge As Global.System.Data.DataColumn
        
        Private columnMaxAge As Global.System.Data.DataColumn
        
        Private columnSubCat As Global.System.Data.DataColumn
        
        Private columnSponsorID As Global.System.Data.DataColumn
        
        Private columnDrawString As Global.System.Data.DataColumn
        
        Private columnTrophyID As Global.System.Data.DataColumn
        
        Private columnPageIndex As Global.System.Data.DataColumn
        
        Private columnLightweight As Global.System.Data.DataColumn
        
        Private columnBoatName As Global.System.Data.DataColumn
        
        Private columnCrewCount As Global.System.Data.DataColumn
        
        Private columnDrawType As Global.System.Data.DataColumn
        
        Private columnFinalTime As Global.System.Data.DataColumn
        
        Private columnDivision As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryEntriesCrewCount"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BoatNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoatName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoxedEventColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoxedEvent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DrawStringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrawString
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DrawTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrawType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventIdentifierELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventIdentifierEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FinalOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FinalTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LightweightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLightweight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumberRowersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberRowers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PageIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPageIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScullingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSculling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubCatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubCat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrophyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrophyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEventID = MyBase.Columns("EventID")
            Me.columnEventNo = MyBase.Columns("EventNo")
            Me.columnEventName = MyBase.Columns("EventName")
            Me.columnEventIdentifierEL = MyBase.Columns("EventIdentifierEL")
            Me.columnFinalOrder = MyBase.Columns("FinalOrder")
            Me.columnCompetitionID = MyBase.Columns("CompetitionID")
            Me.columnNumberRowers = MyBase.Columns("NumberRowers")
            Me.columnEventType = MyBase.Columns("EventType")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnSculling = MyBase.Columns("Sculling")
            Me.columnCoxedEvent = MyBase.Columns("CoxedEvent")
            Me.columnARACrewStatus = MyBase.Columns("ARACrewStatus")
            Me.columnMinAge = MyBase.Columns("MinAge")
            Me.columnMaxAge = MyBase.Columns("MaxAge")
            Me.columnSubCat = MyBase.Columns("SubCat")
            Me.columnSponsorID = MyBase.Columns("SponsorID")
            Me.columnDrawString = MyBase.Columns("DrawString")
            Me.columnTrophyID = MyBase.Columns("TrophyID")
            Me.columnPageIndex = MyBase.Columns("PageIndex")
            Me.columnLightweight = MyBase.Columns("Lightweight")
            Me.columnBoatName = MyBase.Columns("BoatName")
            Me.columnCrewCount = MyBase.Columns("CrewCount")
            Me.columnDrawType = MyBase.Columns("DrawType")
            Me.columnFinalTime = MyBase.Columns("FinalTime")
            Me.columnDivision = MyBase.Columns("Division")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEventID = New Global.System.Data.DataColumn("EventID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventID)
            Me.columnEventNo = New Global.System.Data.DataColumn("EventNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventNo)
            Me.columnEventName = New Global.System.Data.DataColumn("EventName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventName)
            Me.columnEventIdentifierEL = New Global.System.Data.DataColumn("EventIdentifierEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventIdentifierEL)
            Me.columnFinalOrder = New Global.System.Data.DataColumn("FinalOrder", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalOrder)
            Me.columnCompetitionID = New Global.System.Data.DataColumn("CompetitionID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionID)
            Me.columnNumberRowers = New Global.System.Data.DataColumn("NumberRowers", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberRowers)
            Me.columnEventType = New Global.System.Data.DataColumn("EventType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventType)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnSculling = New Global.System.Data.DataColumn("Sculling", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSculling)
            Me.columnCoxedEvent = New Global.System.Data.DataColumn("CoxedEvent", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoxedEvent)
            Me.columnARACrewStatus = New Global.System.Data.DataColumn("ARACrewStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewStatus)
            Me.columnMinAge = New Global.System.Data.DataColumn("MinAge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAge)
            Me.columnMaxAge = New Global.System.Data.DataColumn("MaxAge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxAge)
            Me.columnSubCat = New Global.System.Data.DataColumn("SubCat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCat)
            Me.columnSponsorID = New Global.System.Data.DataColumn("SponsorID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorID)
            Me.columnDrawString = New Global.System.Data.DataColumn("DrawString", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrawString)
            Me.columnTrophyID = New Global.System.Data.DataColumn("TrophyID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrophyID)
            Me.columnPageIndex = New Global.System.Data.DataColumn("PageIndex", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageIndex)
            Me.columnLightweight = New Global.System.Data.DataColumn("Lightweight", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLightweight)
            Me.columnBoatName = New Global.System.Data.DataColumn("BoatName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoatName)
            Me.columnCrewCount = New Global.System.Data.DataColumn("CrewCount", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewCount)
            Me.columnDrawType = New Global.System.Data.DataColumn("DrawType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrawType)
            Me.columnFinalTime = New Global.System.Data.DataColumn("FinalTime", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalTime)
            Me.columnDivision = New Global.System.Data.DataColumn("Division", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivision)
            Me.columnEventID.AllowDBNull = false
            Me.columnCrewCount.AllowDBNull = false
            Me.columnFinalTime.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryEntriesCrewCountRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryEntriesCrewCountRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblBreaksDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblBreaksRow)
        
        Private columnidtblBreaks As Global.System.Data.DataColumn
        
        Private columnBreakStart As Global.System.Data.DataColumn
        
        Private columnBreakLength As Global.System.Data.DataColumn
        
        Private columnCompetitionID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBreaks"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BreakLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBreakLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BreakStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBreakStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idtblBreaksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidtblBreaks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidtblBreaks = MyBase.Columns("idtblBreaks")
            Me.columnBreakStart = MyBase.Columns("BreakStart")
            Me.columnBreakLength = MyBase.Columns("BreakLength")
            Me.columnCompetitionID = MyBase.Columns("CompetitionID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidtblBreaks = New Global.System.Data.DataColumn("idtblBreaks", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidtblBreaks)
            Me.columnBreakStart = New Global.System.Data.DataColumn("BreakStart", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreakStart)
            Me.columnBreakLength = New Global.System.Data.DataColumn("BreakLength", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreakLength)
            Me.columnCompetitionID = New Global.System.Data.DataColumn("CompetitionID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidtblBreaks}, true))
            Me.columnidtblBreaks.AutoIncrement = true
            Me.columnidtblBreaks.AutoIncrementSeed = -1
            Me.columnidtblBreaks.AutoIncrementStep = -1
            Me.columnidtblBreaks.AllowDBNull = false
            Me.columnidtblBreaks.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblBreaksRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBreaksRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblRaceListDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblRaceListRow)
        
        Private columnRaceNo As Global.System.Data.DataColumn
        
        Private columnRaceType As Global.System.Data.DataColumn
        
        Private columnCompetitionID As Global.System.Data.DataColumn
        
        Private columnRaceTime As Global.System.Data.DataColumn
        
        Private columnReTime As Global.System.Data.DataColumn
        
        Private columnEventId As Global.System.Data.DataColumn
        
        Private columnCrewNo1 As Global.System.Data.DataColumn
        
        Private columnCrewNo2 As Global.System.Data.DataColumn
        
        Private columnCrewNoWin As Global.System.Data.DataColumn
        
        Private columnProgressToRace As Global.System.Data.DataColumn
        
        Private columnWonBy As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnRaceListID As Global.System.Data.DataColumn
        
        Private columnRaceNo1 As Global.System.Data.DataColumn
        
        Private columnEventId1 As Global.System.Data.DataColumn
        
        Private columnRaceListID1 As Global.System.Data.DataColumn
        
        Private columnCrewName1 As Global.System.Data.DataColumn
        
        Private columnCrewClub1 As Global.System.Data.DataColumn
        
        Private columnCrewName2 As Global.System.Data.DataColumn
        
        Private columnCrewClub2 As Global.System.Data.DataColumn
        
        Private columnCrewNameWin As Global.System.Data.DataColumn
        
        Private columnCrewClubWin As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblRaceList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewClub1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewClub1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNoWinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNoWin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventId1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventId1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProgressToRaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgressToRace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RaceListIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceListID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RaceListID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceListID1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RaceNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RaceNo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceNo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RaceTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RaceTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WonByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWonBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRaceNo = MyBase.Columns("RaceNo")
            Me.columnRaceType = MyBase.Columns("RaceType")
            Me.columnCompetitionID = MyBase.Columns("CompetitionID")
            Me.columnRaceTime = MyBase.Columns("RaceTime")
            Me.columnReTime = MyBase.Columns("ReTime")
            Me.columnEventId = MyBase.Columns("EventId")
            Me.columnCrewNo1 = MyBase.Columns("CrewNo1")
            Me.columnCrewNo2 = MyBase.Columns("CrewNo2")
            Me.columnCrewNoWin = MyBase.Columns("CrewNoWin")
            Me.columnProgressToRace = MyBase.Columns("ProgressToRace")
            Me.columnWonBy = MyBase.Columns("WonBy")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnRaceListID = MyBase.Columns("RaceListID")
            Me.columnRaceNo1 = MyBase.Columns("RaceNo1")
            Me.columnEventId1 = MyBase.Columns("EventId1")
            Me.columnRaceListID1 = MyBase.Columns("RaceListID1")
            Me.columnCrewName1 = MyBase.Columns("CrewName1")
            Me.columnCrewClub1 = MyBase.Columns("CrewClub1")
            Me.columnCrewName2 = MyBase.Columns("CrewName2")
            Me.columnCrewClub2 = MyBase.Columns("CrewClub2")
            Me.columnCrewNameWin = MyBase.Columns("CrewNameWin")
            Me.columnCrewClubWin = MyBase.Columns("CrewClubWin")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRaceNo = New Global.System.Data.DataColumn("RaceNo", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceNo)
            Me.columnRaceType = New Global.System.Data.DataColumn("RaceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceType)
            Me.columnCompetitionID = New Global.System.Data.DataColumn("CompetitionID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionID)
            Me.columnRaceTime = New Global.System.Data.DataColumn("RaceTime", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceTime)
            Me.columnReTime = New Global.System.Data.DataColumn("ReTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReTime)
            Me.columnEventId = New Global.System.Data.DataColumn("EventId", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventId)
            Me.columnCrewNo1 = New Global.System.Data.DataColumn("CrewNo1", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNo1)
            Me.columnCrewNo2 = New Global.System.Data.DataColumn("CrewNo2", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNo2)
            Me.columnCrewNoWin = New Global.System.Data.DataColumn("CrewNoWin", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNoWin)
            Me.columnProgressToRace = New Global.System.Data.DataColumn("ProgressToRace", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgressToRace)
            Me.columnWonBy = New Global.System.Data.DataColumn("WonBy", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWonBy)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnRaceListID = New Global.System.Data.DataColumn("RaceListID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceListID)
            Me.columnRaceNo1 = New Global.System.Data.DataColumn("RaceNo1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceNo1)
            Me.columnEventId1 = New Global.System.Data.DataColumn("EventId1", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventId1)
            Me.columnRaceListID1 = New Global.System.Data.DataColumn("RaceListID1", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceListID1)
            Me.columnCrewName1 = New Global.System.Data.DataColumn("CrewName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewName1)
            Me.columnCrewClub1 = New Global.System.Data.DataColumn("CrewClub1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewClub1)
            Me.columnCrewName2 = New Global.System.Data.DataColumn("CrewName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewName2)
            Me.columnCrewClub2 = New Global.System.Data.DataColumn("CrewClub2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewClub2)
            Me.columnCrewNameWin = New Global.System.Data.DataColumn("CrewNameWin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNameWin)
            Me.columnCrewClubWin = New Global.System.Data.DataColumn("CrewClubWin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewClubWin)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRaceListID1}, true))
            Me.columnRaceListID.AutoIncrement = true
            Me.columnRaceListID.AutoIncrementSeed = -1
            Me.columnRaceListID.AutoIncrementStep = -1
            Me.columnRaceListID.AllowDBNull = false
            Me.columnRaceListID1.AllowDBNull = false
            Me.columnRaceListID1.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblRaceListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblRaceListRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblCompetitionSponsorsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
        
        Private columnCompetitionID As Global.System.Data.DataColumn
        
        Private columnSponsorIDCS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCompetitionSponsors"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCompetitionID = MyBase.Columns("CompetitionID")
            Me.columnSponsorIDCS = MyBase.Columns("SponsorIDCS")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCompetitionID = New Global.System.Data.DataColumn("CompetitionID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionID)
            Me.columnSponsorIDCS = New Global.System.Data.DataColumn("SponsorIDCS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorIDCS)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCompetitionID, Me.columnSponsorIDCS}, true))
            Me.columnCompetitionID.AllowDBNull = false
            Me.columnSponsorIDCS.AllowDBNull = false
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblSponsorsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblSponsorsRow)
        
        Private columnCompetitionYear As Global.System.Data.DataColumn
        
        Private columnSponsorImage As Global.System.Data.DataColumn
        
        Private columnSponsorLink As Global.System.Data.DataColumn
        
        Private columnSponsorName As Global.System.Data.DataColumn
        
        Private columnSponsorNote As Global.System.Data.DataColumn
        
        Private columnSponsorPhoneNo As Global.System.Data.DataColumn
        
        Private columnSponsorID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSponsors"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorPhoneNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorPhoneNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCompetitionYear = MyBase.Columns("CompetitionYear")
            Me.columnSponsorImage = MyBase.Columns("SponsorImage")
            Me.columnSponsorLink = MyBase.Columns("SponsorLink")
            Me.columnSponsorName = MyBase.Columns("SponsorName")
            Me.columnSponsorNote = MyBase.Columns("SponsorNote")
            Me.columnSponsorPhoneNo = MyBase.Columns("SponsorPhoneNo")
            Me.columnSponsorID = MyBase.Columns("SponsorID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCompetitionYear = New Global.System.Data.DataColumn("CompetitionYear", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionYear)
            Me.columnSponsorImage = New Global.System.Data.DataColumn("SponsorImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorImage)
            Me.columnSponsorLink = New Global.System.Data.DataColumn("SponsorLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorLink)
            Me.columnSponsorName = New Global.System.Data.DataColumn("SponsorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorName)
            Me.columnSponsorNote = New Global.System.Data.DataColumn("SponsorNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorNote)
            Me.columnSponsorPhoneNo = New Global.System.Data.DataColumn("SponsorPhoneNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorPhoneNo)
            Me.columnSponsorID = New Global.System.Data.DataColumn("SponsorID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSponsorID}, true))
            Me.columnSponsorID.AllowDBNull = false
            Me.columnSponsorID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSponsorsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSponsorsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblTrophiesDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblTrophiesRow)
        
        Private columnTrophyID As Global.System.Data.DataColumn
        
        Private columnTrophyName As Global.System.Data.DataColumn
        
        Private columnTrophyNote As Global.System.Data.DataColumn
        
        Private columnTrophyImage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTrophies"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrophyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrophyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrophyImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrophyImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrophyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrophyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrophyNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrophyNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTrophyID = MyBase.Columns("TrophyID")
            Me.columnTrophyName = MyBase.Columns("TrophyName")
            Me.columnTrophyNote = MyBase.Columns("TrophyNote")
            Me.columnTrophyImage = MyBase.Columns("TrophyImage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTrophyID = New Global.System.Data.DataColumn("TrophyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrophyID)
            Me.columnTrophyName = New Global.System.Data.DataColumn("TrophyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrophyName)
            Me.columnTrophyNote = New Global.System.Data.DataColumn("TrophyNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrophyNote)
            Me.columnTrophyImage = New Global.System.Data.DataColumn("TrophyImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrophyImage)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTrophyID}, true))
            Me.columnTrophyID.AutoIncrement = true
            Me.columnTrophyID.AutoIncrementSeed = -1
            Me.columnTrophyID.AutoIncrementStep = -1
            Me.columnTrophyID.AllowDBNull = false
            Me.columnTrophyID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTrophiesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTrophiesRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class qryCompetitionSponsorsDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryCompetitionSponsorsRow)
        
        Private columnSponsorNote As Global.System.Data.DataColumn
        
        Private columnCompetitionYear As Global.System.Data.DataColumn
        
        Private columnCompetitionDate As Global.System.Data.DataColumn
        
        Private columnSponsorPhoneNo As Global.System.Data.DataColumn
        
        Private columnSponsorLink As Global.System.Data.DataColumn
        
        Private columnSponsorImage As Global.System.Data.DataColumn
        
        Private columnCompetitionName As Global.System.Data.DataColumn
        
        Private columnCompImage As Global.System.Data.DataColumn
        
        Private columnCompetitionID As Global.System.Data.DataColumn
        
        Private columnSponsorIDCS As Global.System.Data.DataColumn
        
        Private columnSponsorName As Global.System.Data.DataColumn
        
        Private columnSponsorID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryCompetitionSponsors"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorIDCSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorIDCS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorPhoneNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorPhoneNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSponsorNote = MyBase.Columns("SponsorNote")
            Me.columnCompetitionYear = MyBase.Columns("CompetitionYear")
            Me.columnCompetitionDate = MyBase.Columns("CompetitionDate")
            Me.columnSponsorPhoneNo = MyBase.Columns("SponsorPhoneNo")
            Me.columnSponsorLink = MyBase.Columns("SponsorLink")
            Me.columnSponsorImage = MyBase.Columns("SponsorImage")
            Me.columnCompetitionName = MyBase.Columns("CompetitionName")
            Me.columnCompImage = MyBase.Columns("CompImage")
            Me.columnCompetitionID = MyBase.Columns("CompetitionID")
            Me.columnSponsorIDCS = MyBase.Columns("SponsorIDCS")
            Me.columnSponsorName = MyBase.Columns("SponsorName")
            Me.columnSponsorID = MyBase.Columns("SponsorID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSponsorNote = New Global.System.Data.DataColumn("SponsorNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorNote)
            Me.columnCompetitionYear = New Global.System.Data.DataColumn("CompetitionYear", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionYear)
            Me.columnCompetitionDate = New Global.System.Data.DataColumn("CompetitionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionDate)
            Me.columnSponsorPhoneNo = New Global.System.Data.DataColumn("SponsorPhoneNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorPhoneNo)
            Me.columnSponsorLink = New Global.System.Data.DataColumn("SponsorLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorLink)
            Me.columnSponsorImage = New Global.System.Data.DataColumn("SponsorImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorImage)
            Me.columnCompetitionName = New Global.System.Data.DataColumn("CompetitionName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionName)
            Me.columnCompImage = New Global.System.Data.DataColumn("CompImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompImage)
            Me.columnCompetitionID = New Global.System.Data.DataColumn("CompetitionID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionID)
            Me.columnSponsorIDCS = New Global.System.Data.DataColumn("SponsorIDCS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorIDCS)
            Me.columnSponsorName = New Global.System.Data.DataColumn("SponsorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorName)
            Me.columnSponsorID = New Global.System.Data.DataColumn("SponsorID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorID)
            Me.columnCompetitionID.AllowDBNull = false
            Me.columnSponsorID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryCompetitionSponsorsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryCompetitionSponsorsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class qryESTDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryESTRow)
        
        Private columnEventID As Global.System.Data.DataColumn
        
        Private columnEventNo As Global.System.Data.DataColumn
        
        Private columnEventName As Global.System.Data.DataColumn
        
        Private columnEventIdentifierEL As Global.System.Data.DataColumn
        
        Private columnFinalOrder As Global.System.Data.DataColumn
        
        Private columnCompetitionID As Global.System.Data.DataColumn
        
        Private columnNumberRowers As Global.System.Data.DataColumn
        
        Private columnEventType As Global.System.Data.DataColumn
        
        Private columnGender As Global.System.Data.DataColumn
        
        Private columnSculling As Global.System.Data.DataColumn
        
        Private columnCoxedEvent As Global.System.Data.DataColumn
        
        Private columnARACrewStatus As Global.System.Data.DataColumn
        
        Private columnMinAge As Global.System.Data.DataColumn
        
        Private columnMaxAge As Global.System.Data.DataColumn
        
        Private columnSubCat As Global.System.Data.DataColumn
        
        Private columnSponsorIDEL As Global.System.Data.DataColumn
        
        Private columnDrawString As Global.System.Data.DataColumn
        
        Private columnTrophyIDEL As Global.System.Data.DataColumn
        
        Private columnPageIndex As Global.System.Data.DataColumn
        
        Private columnLightweight As Global.System.Data.DataColumn
        
        Private columnBoatName As Global.System.Data.DataColumn
        
        Private columnDrawType As Global.System.Data.DataColumn
        
        Private columnFinalTime As Global.System.Data.DataColumn
        
        Private columnSponsorID As Global.System.Data.DataColumn
        
        Private columnSponsorName As Global.System.Data.DataColumn
        
        Private columnSponsorPhoneNo As Global.System.Data.DataColumn
        
        Private columnSponsorLink As Global.System.Data.DataColumn
        
        Private columnSponsorImage As Global.System.Data.DataColumn
        
        Private columnSponsorNote As Global.System.Data.DataColumn
        
        Private columnCompetitionYear As Global.System.Data.DataColumn
        
        Private columnTrophyID As Global.System.Data.DataColumn
        
        Private columnTrophyName As Global.System.Data.DataColumn
        
        Private columnTrophyNote As Global.System.Data.DataColumn
        
        Private columnTrophyImage As Global.System.Data.DataColumn
        
        Private columnCrewCount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryEST"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BoatNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoatName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoxedEventColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoxedEvent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DrawStringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrawString
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DrawTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrawType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventIdentifierELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventIdentifierEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FinalOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FinalTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LightweightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLightweight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumberRowersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberRowers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PageIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPageIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScullingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSculling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorIDELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorIDEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorPhoneNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorPhoneNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubCatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubCat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrophyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrophyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrophyIDELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrophyIDEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrophyImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrophyImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrophyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrophyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrophyNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrophyNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEventID = MyBase.Columns("EventID")
            Me.columnEventNo = MyBase.Columns("EventNo")
            Me.columnEventName = MyBase.Columns("EventName")
            Me.columnEventIdentifierEL = MyBase.Columns("EventIdentifierEL")
            Me.columnFinalOrder = MyBase.Columns("FinalOrder")
            Me.columnCompetitionID = MyBase.Columns("CompetitionID")
            Me.columnNumberRowers = MyBase.Columns("NumberRowers")
            Me.columnEventType = MyBase.Columns("EventType")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnSculling = MyBase.Columns("Sculling")
            Me.columnCoxedEvent = MyBase.Columns("CoxedEvent")
            Me.columnARACrewStatus = MyBase.Columns("ARACrewStatus")
            Me.columnMinAge = MyBase.Columns("MinAge")
            Me.columnMaxAge = MyBase.Columns("MaxAge")
            Me.columnSubCat = MyBase.Columns("SubCat")
            Me.columnSponsorIDEL = MyBase.Columns("SponsorIDEL")
            Me.columnDrawString = MyBase.Columns("DrawString")
            Me.columnTrophyIDEL = MyBase.Columns("TrophyIDEL")
            Me.columnPageIndex = MyBase.Columns("PageIndex")
            Me.columnLightweight = MyBase.Columns("Lightweight")
            Me.columnBoatName = MyBase.Columns("BoatName")
            Me.columnDrawType = MyBase.Columns("DrawType")
            Me.columnFinalTime = MyBase.Columns("FinalTime")
            Me.columnSponsorID = MyBase.Columns("SponsorID")
            Me.columnSponsorName = MyBase.Columns("SponsorName")
            Me.columnSponsorPhoneNo = MyBase.Columns("SponsorPhoneNo")
            Me.columnSponsorLink = MyBase.Columns("SponsorLink")
            Me.columnSponsorImage = MyBase.Columns("SponsorImage")
            Me.columnSponsorNote = MyBase.Columns("SponsorNote")
            Me.columnCompetitionYear = MyBase.Columns("CompetitionYear")
            Me.columnTrophyID = MyBase.Columns("TrophyID")
            Me.columnTrophyName = MyBase.Columns("TrophyName")
            Me.columnTrophyNote = MyBase.Columns("TrophyNote")
            Me.columnTrophyImage = MyBase.Columns("TrophyImage")
            Me.columnCrewCount = MyBase.Columns("CrewCount")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEventID = New Global.System.Data.DataColumn("EventID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventID)
            Me.columnEventNo = New Global.System.Data.DataColumn("EventNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventNo)
            Me.columnEventName = New Global.System.Data.DataColumn("EventName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventName)
            Me.columnEventIdentifierEL = New Global.System.Data.DataColumn("EventIdentifierEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventIdentifierEL)
            Me.columnFinalOrder = New Global.System.Data.DataColumn("FinalOrder", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalOrder)
            Me.columnCompetitionID = New Global.System.Data.DataColumn("CompetitionID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionID)
            Me.columnNumberRowers = New Global.System.Data.DataColumn("NumberRowers", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberRowers)
            Me.columnEventType = New Global.System.Data.DataColumn("EventType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventType)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnSculling = New Global.System.Data.DataColumn("Sculling", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSculling)
            Me.columnCoxedEvent = New Global.System.Data.DataColumn("CoxedEvent", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoxedEvent)
            Me.columnARACrewStatus = New Global.System.Data.DataColumn("ARACrewStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewStatus)
            Me.columnMinAge = New Global.System.Data.DataColumn("MinAge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAge)
            Me.columnMaxAge = New Global.System.Data.DataColumn("MaxAge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxAge)
            Me.columnSubCat = New Global.System.Data.DataColumn("SubCat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCat)
            Me.columnSponsorIDEL = New Global.System.Data.DataColumn("SponsorIDEL", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorIDEL)
            Me.columnDrawString = New Global.System.Data.DataColumn("DrawString", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrawString)
            Me.columnTrophyIDEL = New Global.System.Data.DataColumn("TrophyIDEL", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrophyIDEL)
            Me.columnPageIndex = New Global.System.Data.DataColumn("PageIndex", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageIndex)
            Me.columnLightweight = New Global.System.Data.DataColumn("Lightweight", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLightweight)
            Me.columnBoatName = New Global.System.Data.DataColumn("BoatName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoatName)
            Me.columnDrawType = New Global.System.Data.DataColumn("DrawType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrawType)
            Me.columnFinalTime = New Global.System.Data.DataColumn("FinalTime", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalTime)
            Me.columnSponsorID = New Global.System.Data.DataColumn("SponsorID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorID)
            Me.columnSponsorName = New Global.System.Data.DataColumn("SponsorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorName)
            Me.columnSponsorPhoneNo = New Global.System.Data.DataColumn("SponsorPhoneNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorPhoneNo)
            Me.columnSponsorLink = New Global.System.Data.DataColumn("SponsorLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorLink)
            Me.columnSponsorImage = New Global.System.Data.DataColumn("SponsorImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorImage)
            Me.columnSponsorNote = New Global.System.Data.DataColumn("SponsorNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorNote)
            Me.columnCompetitionYear = New Global.System.Data.DataColumn("CompetitionYear", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionYear)
            Me.columnTrophyID = New Global.System.Data.DataColumn("TrophyID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrophyID)
            Me.columnTrophyName = New Global.System.Data.DataColumn("TrophyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrophyName)
            Me.columnTrophyNote = New Global.System.Data.DataColumn("TrophyNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrophyNote)
            Me.columnTrophyImage = New Global.System.Data.DataColumn("TrophyImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrophyImage)
            Me.columnCrewCount = New Global.System.Data.DataColumn("CrewCount", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewCount)
            Me.columnEventID.AllowDBNull = false
            Me.columnFinalTime.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryESTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryESTRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class qryRaceEventsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
        
        Private columnRaceListID As Global.System.Data.DataColumn
        
        Private columnRaceNo As Global.System.Data.DataColumn
        
        Private columnRaceType As Global.System.Data.DataColumn
        
        Private columnCompetitionID As Global.System.Data.DataColumn
        
        Private columnRaceTime As Global.System.Data.DataColumn
        
        Private columnReTime As Global.System.Data.DataColumn
        
        Private columnEventId As Global.System.Data.DataColumn
        
        Private columnCrewNo1 As Global.System.Data.DataColumn
        
        Private columnCrewName1 As Global.System.Data.DataColumn
        
        Private columnCrewClub1 As Global.System.Data.DataColumn
        
        Private columnCrewNo2 As Global.System.Data.DataColumn
        
        Private columnCrewName2 As Global.System.Data.DataColumn
        
        Private columnCrewClub2 As Global.System.Data.DataColumn
        
        Private columnCrewNoWin As Global.System.Data.DataColumn
        
        Private columnCrewNameWin As Global.System.Data.DataColumn
        
        Private columnCrewClubWin As Global.System.Data.DataColumn
        
        Private columnProgressToRace As Global.System.Data.DataColumn
        
        Private columnWonBy As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnEventIDEL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryRaceEvents"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRaceListID = MyBase.Columns("RaceListID")
            Me.columnRaceNo = MyBase.Columns("RaceNo")
            Me.columnRaceType = MyBase.Columns("RaceType")
            Me.columnCompetitionID = MyBase.Columns("CompetitionID")
            Me.columnRaceTime = MyBase.Columns("RaceTime")
            Me.columnReTime = MyBase.Columns("ReTime")
            Me.columnEventId = MyBase.Columns("EventId")
            Me.columnCrewNo1 = MyBase.Columns("CrewNo1")
            Me.columnCrewName1 = MyBase.Columns("CrewName1")
            Me.columnCrewClub1 = MyBase.Columns("CrewClub1")
            Me.columnCrewNo2 = MyBase.Columns("CrewNo2")
            Me.columnCrewName2 = MyBase.Columns("CrewName2")
            Me.columnCrewClub2 = MyBase.Columns("CrewClub2")
            Me.columnCrewNoWin = MyBase.Columns("CrewNoWin")
            Me.columnCrewNameWin = MyBase.Columns("CrewNameWin")
            Me.columnCrewClubWin = MyBase.Columns("CrewClubWin")
            Me.columnProgressToRace = MyBase.Columns("ProgressToRace")
            Me.columnWonBy = MyBase.Columns("WonBy")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnEventIDEL = MyBase.Columns("EventIDEL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRaceListID = New Global.System.Data.DataColumn("RaceListID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceListID)
            Me.columnRaceNo = New Global.System.Data.DataColumn("RaceNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceNo)
            Me.columnRaceType = New Global.System.Data.DataColumn("RaceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceType)
            Me.columnCompetitionID = New Global.System.Data.DataColumn("CompetitionID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionID)
            Me.columnRaceTime = New Global.System.Data.DataColumn("RaceTime", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceTime)
            Me.columnReTime = New Global.System.Data.DataColumn("ReTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReTime)
            Me.columnEventId = New Global.System.Data.DataColumn("EventId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventId)
            Me.columnCrewNo1 = New Global.System.Data.DataColumn("CrewNo1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNo1)
            Me.columnCrewName1 = New Global.System.Data.DataColumn("CrewName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewName1)
            Me.columnCrewClub1 = New Global.System.Data.DataColumn("CrewClub1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewClub1)
            Me.columnCrewNo2 = New Global.System.Data.DataColumn("CrewNo2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNo2)
            Me.columnCrewName2 = New Global.System.Data.DataColumn("CrewName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewName2)
            Me.columnCrewClub2 = New Global.System.Data.DataColumn("CrewClub2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewClub2)
            Me.columnCrewNoWin = New Global.System.Data.DataColumn("CrewNoWin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNoWin)
            Me.columnCrewNameWin = New Global.System.Data.DataColumn("CrewNameWin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNameWin)
            Me.columnCrewClubWin = New Global.System.Data.DataColumn("CrewClubWin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewClubWin)
            Me.columnProgressToRace = New Global.System.Data.DataColumn("ProgressToRace", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgressToRace)
            Me.columnWonBy = New Global.System.Data.DataColumn("WonBy", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWonBy)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnEventIDEL = New Global.System.Data.DataColumn("EventIDEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventIDEL)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class qryRaceProgressDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryRaceProgress"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class qryCompetitionClubsDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryCompetitionClubsRow)
        
        Private columnCompetitionIDCC As Global.System.Data.DataColumn
        
        Private columnClubName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryCompetitionClubs"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionIDCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionIDCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCompetitionIDCC = MyBase.Columns("CompetitionIDCC")
            Me.columnClubName = MyBase.Columns("ClubName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCompetitionIDCC = New Global.System.Data.DataColumn("CompetitionIDCC", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionIDCC)
            Me.columnClubName = New Global.System.Data.DataColumn("ClubName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubName)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryCompetitionClubsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryCompetitionClubsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class qryRaceScheduleDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryRaceScheduleRow)
        
        Private columnRaceListID As Global.System.Data.DataColumn
        
        Private columnRaceNo As Global.System.Data.DataColumn
        
        Private columnRaceType As Global.System.Data.DataColumn
        
        Private columnCompetitionID As Global.System.Data.DataColumn
        
        Private columnRaceTime As Global.System.Data.DataColumn
        
        Private columnReTime As Global.System.Data.DataColumn
        
        Private columnEventId As Global.System.Data.DataColumn
        
        Private columnCrewNo1 As Global.System.Data.DataColumn
        
        Private columnCrewName1 As Global.System.Data.DataColumn
        
        Private columnCrewClub1 As Global.System.Data.DataColumn
        
        Private columnCrewNo2 As Global.System.Data.DataColumn
        
        Private columnCrewName2 As Global.System.Data.DataColumn
        
        Private columnCrewClub2 As Global.System.Data.DataColumn
        
        Private columnCrewNoWin As Global.System.Data.DataColumn
        
        Private columnCrewNameWin As Global.System.Data.DataColumn
        
        Private columnCrewClubWin As Global.System.Data.DataColumn
        
        Private columnProgressToRace As Global.System.Data.DataColumn
        
        Private columnWonBy As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnEventIDEL As Global.System.Data.DataColumn
        
        Private columnNameToClub1 As Global.System.Data.DataColumn
        
        Private columnNameToClub2 As Global.System.Data.DataColumn
        
        Private columnNameToClubWin As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryRaceSchedule"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewClub1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewClub1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewClub2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewClub2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewClubWinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewClubWin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNameWinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNameWin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNoWinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNoWin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventIDELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventIDEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameToClub1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameToClub1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameToClub2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameToClub2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameToClubWinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameToClubWin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProgressToRaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgressToRace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RaceListIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceListID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RaceNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RaceTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RaceTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WonByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWonBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRaceListID = MyBase.Columns("RaceListID")
            Me.columnRaceNo = MyBase.Columns("RaceNo")
            Me.columnRaceType = MyBase.Columns("RaceType")
            Me.columnCompetitionID = MyBase.Columns("CompetitionID")
            Me.columnRaceTime = MyBase.Columns("RaceTime")
            Me.columnReTime = MyBase.Columns("ReTime")
            Me.columnEventId = MyBase.Columns("EventId")
            Me.columnCrewNo1 = MyBase.Columns("CrewNo1")
            Me.columnCrewName1 = MyBase.Columns("CrewName1")
            Me.columnCrewClub1 = MyBase.Columns("CrewClub1")
            Me.columnCrewNo2 = MyBase.Columns("CrewNo2")
            Me.columnCrewName2 = MyBase.Columns("CrewName2")
            Me.columnCrewClub2 = MyBase.Columns("CrewClub2")
            Me.columnCrewNoWin = MyBase.Columns("CrewNoWin")
            Me.columnCrewNameWin = MyBase.Columns("CrewNameWin")
            Me.columnCrewClubWin = MyBase.Columns("CrewClubWin")
            Me.columnProgressToRace = MyBase.Columns("ProgressToRace")
            Me.columnWonBy = MyBase.Columns("WonBy")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnEventIDEL = MyBase.Columns("EventIDEL")
            Me.columnNameToClub1 = MyBase.Columns("NameToClub1")
            Me.columnNameToClub2 = MyBase.Columns("NameToClub2")
            Me.columnNameToClubWin = MyBase.Columns("NameToClubWin")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRaceListID = New Global.System.Data.DataColumn("RaceListID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceListID)
            Me.columnRaceNo = New Global.System.Data.DataColumn("RaceNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceNo)
            Me.columnRaceType = New Global.System.Data.DataColumn("RaceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceType)
            Me.columnCompetitionID = New Global.System.Data.DataColumn("CompetitionID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionID)
            Me.columnRaceTime = New Global.System.Data.DataColumn("RaceTime", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceTime)
            Me.columnReTime = New Global.System.Data.DataColumn("ReTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReTime)
            Me.columnEventId = New Global.System.Data.DataColumn("EventId", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventId)
            Me.columnCrewNo1 = New Global.System.Data.DataColumn("CrewNo1", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNo1)
            Me.columnCrewName1 = New Global.System.Data.DataColumn("CrewName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewName1)
            Me.columnCrewClub1 = New Global.System.Data.DataColumn("CrewClub1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewClub1)
            Me.columnCrewNo2 = New Global.System.Data.DataColumn("CrewNo2", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNo2)
            Me.columnCrewName2 = New Global.System.Data.DataColumn("CrewName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewName2)
            Me.columnCrewClub2 = New Global.System.Data.DataColumn("CrewClub2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewClub2)
            Me.columnCrewNoWin = New Global.System.Data.DataColumn("CrewNoWin", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNoWin)
            Me.columnCrewNameWin = New Global.System.Data.DataColumn("CrewNameWin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNameWin)
            Me.columnCrewClubWin = New Global.System.Data.DataColumn("CrewClubWin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewClubWin)
            Me.columnProgressToRace = New Global.System.Data.DataColumn("ProgressToRace", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgressToRace)
            Me.columnWonBy = New Global.System.Data.DataColumn("WonBy", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWonBy)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnEventIDEL = New Global.System.Data.DataColumn("EventIDEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventIDEL)
            Me.columnNameToClub1 = New Global.System.Data.DataColumn("NameToClub1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameToClub1)
            Me.columnNameToClub2 = New Global.System.Data.DataColumn("NameToClub2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameToClub2)
            Me.columnNameToClubWin = New Global.System.Data.DataColumn("NameToClubWin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameToClubWin)
            Me.columnRaceListID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryRaceScheduleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryRaceScheduleRow)
        End Function
    End Class
    
    Partial Public Class qryCrewDetailsDataTable
        
        Private columncrewrnd As Global.System.Data.DataColumn
        
        Private columnCrewListID As Global.System.Data.DataColumn
        
        Private columnARACrewIDCL As Global.System.Data.DataColumn
        
        Private columnARACrewName As Global.System.Data.DataColumn
        
        Private columnCompetitionID As Global.System.Data.DataColumn
        
        Private columnEventIdentifier As Global.System.Data.DataColumn
        
        Private columnOriginalEventIdentifier As Global.System.Data.DataColumn
        
        Private columnSubmittingClub As Global.System.Data.DataColumn
        
        Private columnDateSubmitted As Global.System.Data.DataColumn
        
        Private columnPaid As Global.System.Data.DataColumn
        
        Private columnPaidDate As Global.System.Data.DataColumn
        
        Private columnWithdrawn As Global.System.Data.DataColumn
        
        Private columnScratched As Global.System.Data.DataColumn
        
        Private columnOARAAccepted As Global.System.Data.DataColumn
        
        Private columnRefunded As Global.System.Data.DataColumn
        
        Private columnRejected As Global.System.Data.DataColumn
        
        Private columnComposite As Global.System.Data.DataColumn
        
        Private columnCrewNotes As Global.System.Data.DataColumn
        
        Private columnRegistered As Global.System.Data.DataColumn
        
        Private columnCrewStr As Global.System.Data.DataColumn
        
        Private columnCrewCost As Global.System.Data.DataColumn
        
        Private columnSAID As Global.System.Data.DataColumn
        
        Private columnEMID As Global.System.Data.DataColumn
        
        Private columnCrewNo As Global.System.Data.DataColumn
        
        Private columnSAName As Global.System.Data.DataColumn
        
        Private columnSAMobile As Global.System.Data.DataColumn
        
        Private columnSAEmail As Global.System.Data.DataColumn
        
        Private columnSAHome As Global.System.Data.DataColumn
        
        Private columnSAWork As Global.System.Data.DataColumn
        
        Private columnClubIndexSAC As Global.System.Data.DataColumn
        
        Private columnEMName As Global.System.Data.DataColumn
        
        Private columnEMMobile As Global.System.Data.DataColumn
        
        Private columnEMEmail As Global.System.Data.DataColumn
        
        Private columnEMHome As Global.System.Data.DataColumn
        
        Private columnEMWork As Global.System.Data.DataColumn
        
        Private columnClubIndexEMC As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryCrewDetailsRowChanged As qryCrewDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryCrewDetailsRowChanging As qryCrewDetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryCrewDetails"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewIDCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewIDCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubIndexSACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubIndexSAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompositeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComposite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewListIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewListID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewStrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewStr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateSubmittedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateSubmitted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventIdentifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OARAAcceptedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOARAAccepted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OriginalEventIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalEventIdentifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaidDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaidDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RefundedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefunded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RegisteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RejectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRejected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAHomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAHome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SANameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScratchedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScratched
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittingClubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmittingClub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WithdrawnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWithdrawn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property crewrndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncrewrnd
            End Get
        End Property
    End Class
    
    Partial Public Class qryCompetitorDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCrewID = MyBase.Columns("CrewID")
            Me.columnOrigBowNo = MyBase.Columns("OrigBowNo")
            Me.columnBowNo = MyBase.Columns("BowNo")
            Me.columnMembershipNoS = MyBase.Columns("MembershipNoS")
            Me.columnARACrewIDS = MyBase.Columns("ARACrewIDS")
            Me.columnExpiryYear = MyBase.Columns("ExpiryYear")
            Me.columnExpiryMonth = MyBase.Columns("ExpiryMonth")
            Me.columnMembershipNo = MyBase.Columns("MembershipNo")
            Me.columnMemberFirstName = MyBase.Columns("MemberFirstName")
            Me.columnMemberLastName = MyBase.Columns("MemberLastName")
            Me.columnMemberDOB = MyBase.Columns("MemberDOB")
            Me.columnScullingPointsNo = MyBase.Columns("ScullingPointsNo")
            Me.columnRowingPointsNo = MyBase.Columns("RowingPointsNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCrewID = New Global.System.Data.DataColumn("CrewID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewID)
            Me.columnOrigBowNo = New Global.System.Data.DataColumn("OrigBowNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigBowNo)
            Me.columnBowNo = New Global.System.Data.DataColumn("BowNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBowNo)
            Me.columnMembershipNoS = New Global.System.Data.DataColumn("MembershipNoS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembershipNoS)
            Me.columnARACrewIDS = New Global.System.Data.DataColumn("ARACrewIDS", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewIDS)
            Me.columnExpiryYear = New Global.System.Data.DataColumn("ExpiryYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiryYear)
            Me.columnExpiryMonth = New Global.System.Data.DataColumn("ExpiryMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiryMonth)
            Me.columnMembershipNo = New Global.System.Data.DataColumn("MembershipNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembershipNo)
            Me.columnMemberFirstName = New Global.System.Data.DataColumn("MemberFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberFirstName)
            Me.columnMemberLastName = New Global.System.Data.DataColumn("MemberLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberLastName)
            Me.columnMemberDOB = New Global.System.Data.DataColumn("MemberDOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberDOB)
            Me.columnScullingPointsNo = New Global.System.Data.DataColumn("ScullingPointsNo", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScullingPointsNo)
            Me.columnRowingPointsNo = New Global.System.Data.DataColumn("RowingPointsNo", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowingPointsNo)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryCompetitorDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryCompetitorDetailsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tblUsersDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblUsersRow)
        
        Private columnAliasName As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnemail As Global.System.Data.DataColumn
        
        Private columnrole As Global.System.Data.DataColumn
        
        Private columnidtblUsers As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnPassword As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblUsers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AliasNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAliasName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property roleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrole
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAliasName = MyBase.Columns("AliasName")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnemail = MyBase.Columns("email")
            Me.columnrole = MyBase.Columns("role")
            Me.columnidtblUsers = MyBase.Columns("idtblUsers")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnFirstName = MyBase.Columns("FirstName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAliasName = New Global.System.Data.DataColumn("AliasName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAliasName)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnrole = New Global.System.Data.DataColumn("role", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrole)
            Me.columnidtblUsers = New Global.System.Data.DataColumn("idtblUsers", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidtblUsers)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidtblUsers}, true))
            Me.columnidtblUsers.AllowDBNull = false
            Me.columnidtblUsers.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblUsersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblUsersRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class xtblCompetitionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of xtblCompetitionsRow)
        
        Private columnCompetition As Global.System.Data.DataColumn
        
        Private columnCompetitionDate As Global.System.Data.DataColumn
        
        Private columnCompetitionYear As Global.System.Data.DataColumn
        
        Private columnCompPage As Global.System.Data.DataColumn
        
        Private columnCompDraw As Global.System.Data.DataColumn
        
        Private columnAdminEmail As Global.System.Data.DataColumn
        
        Private columnxCompetitionID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "xtblCompetitions"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AdminEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdminEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompDrawColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompDraw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompPageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompPage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property xCompetitionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxCompetitionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCompetition = MyBase.Columns("Competition")
            Me.columnCompetitionDate = MyBase.Columns("CompetitionDate")
            Me.columnCompetitionYear = MyBase.Columns("CompetitionYear")
            Me.columnCompPage = MyBase.Columns("CompPage")
            Me.columnCompDraw = MyBase.Columns("CompDraw")
            Me.columnAdminEmail = MyBase.Columns("AdminEmail")
            Me.columnxCompetitionID = MyBase.Columns("xCompetitionID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCompetition = New Global.System.Data.DataColumn("Competition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetition)
            Me.columnCompetitionDate = New Global.System.Data.DataColumn("CompetitionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionDate)
            Me.columnCompetitionYear = New Global.System.Data.DataColumn("CompetitionYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionYear)
            Me.columnCompPage = New Global.System.Data.DataColumn("CompPage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompPage)
            Me.columnCompDraw = New Global.System.Data.DataColumn("CompDraw", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompDraw)
            Me.columnAdminEmail = New Global.System.Data.DataColumn("AdminEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdminEmail)
            Me.columnxCompetitionID = New Global.System.Data.DataColumn("xCompetitionID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxCompetitionID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnxCompetitionID}, true))
            Me.columnxCompetitionID.AutoIncrement = true
            Me.columnxCompetitionID.AutoIncrementSeed = -1
            Me.columnxCompetitionID.AutoIncrementStep = -1
            Me.columnCompetition.AllowDBNull = false
            Me.columnCompetitionDate.AllowDBNull = false
            Me.columnCompetitionYear.AllowDBNull = false
            Me.columnxCompetitionID.AllowDBNull = false
            Me.columnxCompetitionID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New xtblCompetitionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(xtblCompetitionsRow)
        End Function
    End Class
    
    Partial Public Class qryNoOppoDataTable
        
        Private columncrewrnd As Global.System.Data.DataColumn
        
        Private columnCrewListIDCC As Global.System.Data.DataColumn
        
        Private columnARACrewIDCLCC As Global.System.Data.DataColumn
        
        Private columnARACrewName As Global.System.Data.DataColumn
        
        Private columnCompetitionID As Global.System.Data.DataColumn
        
        Private columnEventIdentifierCC As Global.System.Data.DataColumn
        
        Private columnOriginalEventIdentifier As Global.System.Data.DataColumn
        
        Private columnSubmittingClub As Global.System.Data.DataColumn
        
        Private columnDateSubmitted As Global.System.Data.DataColumn
        
        Private columnPaid As Global.System.Data.DataColumn
        
        Private columnPaidDate As Global.System.Data.DataColumn
        
        Private columnWithdrawn As Global.System.Data.DataColumn
        
        Private columnScratched As Global.System.Data.DataColumn
        
        Private columnOARAAccepted As Global.System.Data.DataColumn
        
        Private columnRefunded As Global.System.Data.DataColumn
        
        Private columnRejected As Global.System.Data.DataColumn
        
        Private columnComposite As Global.System.Data.DataColumn
        
        Private columnCrewNotes As Global.System.Data.DataColumn
        
        Private columnRegistered As Global.System.Data.DataColumn
        
        Private columnCrewStr As Global.System.Data.DataColumn
        
        Private columnCrewCost As Global.System.Data.DataColumn
        
        Private columnSAID As Global.System.Data.DataColumn
        
        Private columnEMID As Global.System.Data.DataColumn
        
        Private columnCrewNo As Global.System.Data.DataColumn
        
        Private columnPaymentType As Global.System.Data.DataColumn
        
        Private columnBoatID As Global.System.Data.DataColumn
        
        Private columnDivisionAssigned As Global.System.Data.DataColumn
        
        Private columnCrewCount As Global.System.Data.DataColumn
        
        Private columnCrewListID As Global.System.Data.DataColumn
        
        Private columnARACrewIDCL As Global.System.Data.DataColumn
        
        Private columnEventIdentifier As Global.System.Data.DataColumn
        
        Private columnSumOfRowingPointsNo As Global.System.Data.DataColumn
        
        Private columnSumOfScullingPointsNo As Global.System.Data.DataColumn
        
        Private columnAvgOfMastersAge As Global.System.Data.DataColumn
        
        Private columnMaxOfJuniorAge As Global.System.Data.DataColumn
        
        Private columnMinOfJuniorAge As Global.System.Data.DataColumn
        
        Private columnMinOfMastersAge As Global.System.Data.DataColumn
        
        Private columnAllJuniors As Global.System.Data.DataColumn
        
        Private columnAllMasters As Global.System.Data.DataColumn
        
        Private columnSeniorAge As Global.System.Data.DataColumn
        
        Private columnMastersAge As Global.System.Data.DataColumn
        
        Private columnJuniorAge As Global.System.Data.DataColumn
        
        Private columnSAContactID As Global.System.Data.DataColumn
        
        Private columnCompetitionIDSA As Global.System.Data.DataColumn
        
        Private columnSAName As Global.System.Data.DataColumn
        
        Private columnSAMobile As Global.System.Data.DataColumn
        
        Private columnSAEmail As Global.System.Data.DataColumn
        
        Private columnSAHome As Global.System.Data.DataColumn
        
        Private columnSAWork As Global.System.Data.DataColumn
        
        Private columnClubIndexSAC As Global.System.Data.DataColumn
        
        Private columnEntrySec As Global.System.Data.DataColumn
        
        Private columncompetition As Global.System.Data.DataColumn
        
        Private columnCompetitionDate As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryNoOppoRowChanged As qryNoOppoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryNoOppoRowChanging As qryNoOppoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryNoOppoRowDeleted As qryNoOppoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryNoOppoRowDeleting As qryNoOppoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryNoOppo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewIDCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewIDCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewIDCLCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewIDCLCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AllJuniorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllJuniors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AllMastersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllMasters
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AvgOfMastersAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvgOfMastersAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BoatIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoatID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubIndexSACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubIndexSAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionIDSAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionIDSA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompositeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComposite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewListIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewListID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewListIDCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewListIDCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewStrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewStr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateSubmittedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateSubmitted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DivisionAssignedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivisionAssigned
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EntrySecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrySec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventIdentifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventIdentifierCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventIdentifierCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JuniorAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJuniorAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MastersAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMastersAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxOfJuniorAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxOfJuniorAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinOfJuniorAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinOfJuniorAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinOfMastersAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinOfMastersAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OARAAcceptedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOARAAccepted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OriginalEventIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalEventIdentifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaidDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaidDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaymentTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RefundedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefunded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RegisteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RejectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRejected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAContactIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAContactID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAHomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAHome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SANameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScratchedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScratched
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeniorAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeniorAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittingClubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmittingClub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SumOfRowingPointsNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumOfRowingPointsNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SumOfScullingPointsNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumOfScullingPointsNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WithdrawnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWithdrawn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property competitionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompetition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property crewrndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncrewrnd
            End Get
        End Property
    End Class
    
    Partial Public Class qrySeatsCompetitorsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnARACrewIDS = MyBase.Columns("ARACrewIDS")
            Me.columnCrewID = MyBase.Columns("CrewID")
            Me.columnOrigBowno = MyBase.Columns("OrigBowno")
            Me.columnBowNo = MyBase.Columns("BowNo")
            Me.columncompetitionyear = MyBase.Columns("competitionyear")
            Me.columnMembersID = MyBase.Columns("MembersID")
            Me.columnMembershipNo = MyBase.Columns("MembershipNo")
            Me.columnMemberFirstName = MyBase.Columns("MemberFirstName")
            Me.columnMemberLastName = MyBase.Columns("MemberLastName")
            Me.columnMemberDOB = MyBase.Columns("MemberDOB")
            Me.columnScullingPointsNo = MyBase.Columns("ScullingPointsNo")
            Me.columnRowingPointsNo = MyBase.Columns("RowingPointsNo")
            Me.columnID = MyBase.Columns("ID")
            Me.columnMembershipID = MyBase.Columns("MembershipID")
            Me.columnMembershipNoFull = MyBase.Columns("MembershipNoFull")
            Me.columnExpiryYear = MyBase.Columns("ExpiryYear")
            Me.columnExpiryMonth = MyBase.Columns("ExpiryMonth")
            Me.columnMastersAge = MyBase.Columns("MastersAge")
            Me.columnJuniorAge = MyBase.Columns("JuniorAge")
            Me.columnMembersClubIndex = MyBase.Columns("MembersClubIndex")
            Me.columnMembersClubName = MyBase.Columns("MembersClubName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnARACrewIDS = New Global.System.Data.DataColumn("ARACrewIDS", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewIDS)
            Me.columnCrewID = New Global.System.Data.DataColumn("CrewID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewID)
            Me.columnOrigBowno = New Global.System.Data.DataColumn("OrigBowno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigBowno)
            Me.columnBowNo = New Global.System.Data.DataColumn("BowNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBowNo)
            Me.columncompetitionyear = New Global.System.Data.DataColumn("competitionyear", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompetitionyear)
            Me.columnMembersID = New Global.System.Data.DataColumn("MembersID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembersID)
            Me.columnMembershipNo = New Global.System.Data.DataColumn("MembershipNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembershipNo)
            Me.columnMemberFirstName = New Global.System.Data.DataColumn("MemberFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberFirstName)
            Me.columnMemberLastName = New Global.System.Data.DataColumn("MemberLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberLastName)
            Me.columnMemberDOB = New Global.System.Data.DataColumn("MemberDOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberDOB)
            Me.columnScullingPointsNo = New Global.System.Data.DataColumn("ScullingPointsNo", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScullingPointsNo)
            Me.columnRowingPointsNo = New Global.System.Data.DataColumn("RowingPointsNo", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowingPointsNo)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnMembershipID = New Global.System.Data.DataColumn("MembershipID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembershipID)
            Me.columnMembershipNoFull = New Global.System.Data.DataColumn("MembershipNoFull", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembershipNoFull)
            Me.columnExpiryYear = New Global.System.Data.DataColumn("ExpiryYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiryYear)
            Me.columnExpiryMonth = New Global.System.Data.DataColumn("ExpiryMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiryMonth)
            Me.columnMastersAge = New Global.System.Data.DataColumn("MastersAge", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMastersAge)
            Me.columnJuniorAge = New Global.System.Data.DataColumn("JuniorAge", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJuniorAge)
            Me.columnMembersClubIndex = New Global.System.Data.DataColumn("MembersClubIndex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembersClubIndex)
            Me.columnMembersClubName = New Global.System.Data.DataColumn("MembersClubName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembersClubName)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qrySeatsCompetitorsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qrySeatsCompetitorsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class qryCompSponDateDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryCompSponDate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class qryESTDrawDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryESTDrawRow)
        
        Private columnEventNo As Global.System.Data.DataColumn
        
        Private columnEventName As Global.System.Data.DataColumn
        
        Private columnEventIdentifierEL As Global.System.Data.DataColumn
        
        Private columnFinalOrder As Global.System.Data.DataColumn
        
        Private columnCompetitionID As Global.System.Data.DataColumn
        
        Private columnNumberRowers As Global.System.Data.DataColumn
        
        Private columnEventType As Global.System.Data.DataColumn
        
        Private columnGender As Global.System.Data.DataColumn
        
        Private columnSculling As Global.System.Data.DataColumn
        
        Private columnCoxedEvent As Global.System.Data.DataColumn
        
        Private columnARACrewStatus As Global.System.Data.DataColumn
        
        Private columnMinAge As Global.System.Data.DataColumn
        
        Private columnMaxAge As Global.System.Data.DataColumn
        
        Private columnSubCat As Global.System.Data.DataColumn
        
        Private columnSponsorIDEL As Global.System.Data.DataColumn
        
        Private columnDrawString As Global.System.Data.DataColumn
        
        Private columnTrophyIDEL As Global.System.Data.DataColumn
        
        Private columnPageIndex As Global.System.Data.DataColumn
        
        Private columnLightweight As Global.System.Data.DataColumn
        
        Private columnBoatName As Global.System.Data.DataColumn
        
        Private columnDrawType As Global.System.Data.DataColumn
        
        Private columnFinalTime As Global.System.Data.DataColumn
        
        Private columnSponsorID As Global.System.Data.DataColumn
        
        Private columnSponsorName As Global.System.Data.DataColumn
        
        Private columnSponsorPhoneNo As Global.System.Data.DataColumn
        
        Private columnSponsorLink As Global.System.Data.DataColumn
        
        Private columnSponsorImage As Global.System.Data.DataColumn
        
        Private columnSponsorNote As Global.System.Data.DataColumn
        
        Private columnCompetitionYear As Global.System.Data.DataColumn
        
        Private columnTrophyID As Global.System.Data.DataColumn
        
        Private columnTrophyName As Global.System.Data.DataColumn
        
        Private columnTrophyNote As Global.System.Data.DataColumn
        
        Private columnTrophyImage As Global.System.Data.DataColumn
        
        Private columnCrewCount As Global.System.Data.DataColumn
        
        Private columnEventText As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryESTDraw"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BoatNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoatName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoxedEventColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoxedEvent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DrawStringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrawString
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DrawTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrawType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventIdentifierELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventIdentifierEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FinalOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FinalTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LightweightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLightweight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumberRowersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberRowers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PageIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPageIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScullingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSculling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorIDELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorIDEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorPhoneNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorPhoneNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubCatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubCat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrophyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrophyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrophyIDELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrophyIDEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrophyImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrophyImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrophyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrophyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrophyNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrophyNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEventNo = MyBase.Columns("EventNo")
            Me.columnEventName = MyBase.Columns("EventName")
            Me.columnEventIdentifierEL = MyBase.Columns("EventIdentifierEL")
            Me.columnFinalOrder = MyBase.Columns("FinalOrder")
            Me.columnCompetitionID = MyBase.Columns("CompetitionID")
            Me.columnNumberRowers = MyBase.Columns("NumberRowers")
            Me.columnEventType = MyBase.Columns("EventType")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnSculling = MyBase.Columns("Sculling")
            Me.columnCoxedEvent = MyBase.Columns("CoxedEvent")
            Me.columnARACrewStatus = MyBase.Columns("ARACrewStatus")
            Me.columnMinAge = MyBase.Columns("MinAge")
            Me.columnMaxAge = MyBase.Columns("MaxAge")
            Me.columnSubCat = MyBase.Columns("SubCat")
            Me.columnSponsorIDEL = MyBase.Columns("SponsorIDEL")
            Me.columnDrawString = MyBase.Columns("DrawString")
            Me.columnTrophyIDEL = MyBase.Columns("TrophyIDEL")
            Me.columnPageIndex = MyBase.Columns("PageIndex")
            Me.columnLightweight = MyBase.Columns("Lightweight")
            Me.columnBoatName = MyBase.Columns("BoatName")
            Me.columnDrawType = MyBase.Columns("DrawType")
            Me.columnFinalTime = MyBase.Columns("FinalTime")
            Me.columnSponsorID = MyBase.Columns("SponsorID")
            Me.columnSponsorName = MyBase.Columns("SponsorName")
            Me.columnSponsorPhoneNo = MyBase.Columns("SponsorPhoneNo")
            Me.columnSponsorLink = MyBase.Columns("SponsorLink")
            Me.columnSponsorImage = MyBase.Columns("SponsorImage")
            Me.columnSponsorNote = MyBase.Columns("SponsorNote")
            Me.columnCompetitionYear = MyBase.Columns("CompetitionYear")
            Me.columnTrophyID = MyBase.Columns("TrophyID")
            Me.columnTrophyName = MyBase.Columns("TrophyName")
            Me.columnTrophyNote = MyBase.Columns("TrophyNote")
            Me.columnTrophyImage = MyBase.Columns("TrophyImage")
            Me.columnCrewCount = MyBase.Columns("CrewCount")
            Me.columnEventText = MyBase.Columns("EventText")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEventNo = New Global.System.Data.DataColumn("EventNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventNo)
            Me.columnEventName = New Global.System.Data.DataColumn("EventName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventName)
            Me.columnEventIdentifierEL = New Global.System.Data.DataColumn("EventIdentifierEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventIdentifierEL)
            Me.columnFinalOrder = New Global.System.Data.DataColumn("FinalOrder", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalOrder)
            Me.columnCompetitionID = New Global.System.Data.DataColumn("CompetitionID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionID)
            Me.columnNumberRowers = New Global.System.Data.DataColumn("NumberRowers", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberRowers)
            Me.columnEventType = New Global.System.Data.DataColumn("EventType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventType)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnSculling = New Global.System.Data.DataColumn("Sculling", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSculling)
            Me.columnCoxedEvent = New Global.System.Data.DataColumn("CoxedEvent", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoxedEvent)
            Me.columnARACrewStatus = New Global.System.Data.DataColumn("ARACrewStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewStatus)
            Me.columnMinAge = New Global.System.Data.DataColumn("MinAge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAge)
            Me.columnMaxAge = New Global.System.Data.DataColumn("MaxAge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxAge)
            Me.columnSubCat = New Global.System.Data.DataColumn("SubCat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCat)
            Me.columnSponsorIDEL = New Global.System.Data.DataColumn("SponsorIDEL", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorIDEL)
            Me.columnDrawString = New Global.System.Data.DataColumn("DrawString", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrawString)
            Me.columnTrophyIDEL = New Global.System.Data.DataColumn("TrophyIDEL", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrophyIDEL)
            Me.columnPageIndex = New Global.System.Data.DataColumn("PageIndex", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageIndex)
            Me.columnLightweight = New Global.System.Data.DataColumn("Lightweight", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLightweight)
            Me.columnBoatName = New Global.System.Data.DataColumn("BoatName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoatName)
            Me.columnDrawType = New Global.System.Data.DataColumn("DrawType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrawType)
            Me.columnFinalTime = New Global.System.Data.DataColumn("FinalTime", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalTime)
            Me.columnSponsorID = New Global.System.Data.DataColumn("SponsorID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorID)
            Me.columnSponsorName = New Global.System.Data.DataColumn("SponsorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorName)
            Me.columnSponsorPhoneNo = New Global.System.Data.DataColumn("SponsorPhoneNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorPhoneNo)
            Me.columnSponsorLink = New Global.System.Data.DataColumn("SponsorLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorLink)
            Me.columnSponsorImage = New Global.System.Data.DataColumn("SponsorImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorImage)
            Me.columnSponsorNote = New Global.System.Data.DataColumn("SponsorNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorNote)
            Me.columnCompetitionYear = New Global.System.Data.DataColumn("CompetitionYear", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionYear)
            Me.columnTrophyID = New Global.System.Data.DataColumn("TrophyID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrophyID)
            Me.columnTrophyName = New Global.System.Data.DataColumn("TrophyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrophyName)
            Me.columnTrophyNote = New Global.System.Data.DataColumn("TrophyNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrophyNote)
            Me.columnTrophyImage = New Global.System.Data.DataColumn("TrophyImage", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrophyImage)
            Me.columnCrewCount = New Global.System.Data.DataColumn("CrewCount", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewCount)
            Me.columnEventText = New Global.System.Data.DataColumn("EventText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventText)
            Me.columnFinalTime.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryESTDrawRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryESTDrawRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class qryCrewSumsDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryCrewSumsRow)
        
        Private columnPaid As Global.System.Data.DataColumn
        
        Private columnPaidDate As Global.System.Data.DataColumn
        
        Private columnWithdrawn As Global.System.Data.DataColumn
        
        Private columnScratched As Global.System.Data.DataColumn
        
        Private columnOARAAccepted As Global.System.Data.DataColumn
        
        Private columnRefunded As Global.System.Data.DataColumn
        
        Private columnRejected As Global.System.Data.DataColumn
        
        Private columnComposite As Global.System.Data.DataColumn
        
        Private columnCrewNotes As Global.System.Data.DataColumn
        
        Private columnRegistered As Global.System.Data.DataColumn
        
        Private columnCrewStr As Global.System.Data.DataColumn
        
        Private columnCrewCost As Global.System.Data.DataColumn
        
        Private columnSAID As Global.System.Data.DataColumn
        
        Private columnEMID As Global.System.Data.DataColumn
        
        Private columnCrewNo As Global.System.Data.DataColumn
        
        Private columnSumOfRowingPointsNo As Global.System.Data.DataColumn
        
        Private columnSumOfScullingPointsNo As Global.System.Data.DataColumn
        
        Private columnAvgOfMastersAge As Global.System.Data.DataColumn
        
        Private columnMaxOfJuniorAge As Global.System.Data.DataColumn
        
        Private columnMinOfJuniorAge As Global.System.Data.DataColumn
        
        Private columnMinOfMastersAge As Global.System.Data.DataColumn
        
        Private columnAllJuniors As Global.System.Data.DataColumn
        
        Private columnAllMasters As Global.System.Data.DataColumn
        
        Private columnSeniorAge As Global.System.Data.DataColumn
        
        Private columnSAName As Global.System.Data.DataColumn
        
        Private columnSAMobile As Global.System.Data.DataColumn
        
        Private columnSAEmail As Global.System.Data.DataColumn
        
        Private columnSAHome As Global.System.Data.DataColumn
        
        Private columnSAWork As Global.System.Data.DataColumn
        
        Private columnClubIndexSAC As Global.System.Data.DataColumn
        
        Private columnEMName As Global.System.Data.DataColumn
        
        Private columnEMMobile As Global.System.Data.DataColumn
        
        Private columnEMEmail As Global.System.Data.DataColumn
        
        Private columnEMHome As Global.System.Data.DataColumn
        
        Private columnEMWork As Global.System.Data.DataColumn
        
        Private columnClubIndexEMC As Global.System.Data.DataColumn
        
        Private columncompetition As Global.System.Data.DataColumn
        
        Private columnCompetitionDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryCrewSums"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AllJuniorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllJuniors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AllMastersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllMasters
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AvgOfMastersAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvgOfMastersAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubIndexEMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubIndexEMC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubIndexSACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubIndexSAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompositeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComposite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewStrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewStr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMHomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMHome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxOfJuniorAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxOfJuniorAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinOfJuniorAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinOfJuniorAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinOfMastersAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinOfMastersAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OARAAcceptedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOARAAccepted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaidDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaidDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RefundedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefunded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RegisteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RejectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRejected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAHomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAHome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SANameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScratchedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScratched
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeniorAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeniorAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SumOfRowingPointsNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumOfRowingPointsNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SumOfScullingPointsNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumOfScullingPointsNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WithdrawnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWithdrawn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property competitionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompetition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPaid = MyBase.Columns("Paid")
            Me.columnPaidDate = MyBase.Columns("PaidDate")
            Me.columnWithdrawn = MyBase.Columns("Withdrawn")
            Me.columnScratched = MyBase.Columns("Scratched")
            Me.columnOARAAccepted = MyBase.Columns("OARAAccepted")
            Me.columnRefunded = MyBase.Columns("Refunded")
            Me.columnRejected = MyBase.Columns("Rejected")
            Me.columnComposite = MyBase.Columns("Composite")
            Me.columnCrewNotes = MyBase.Columns("CrewNotes")
            Me.columnRegistered = MyBase.Columns("Registered")
            Me.columnCrewStr = MyBase.Columns("CrewStr")
            Me.columnCrewCost = MyBase.Columns("CrewCost")
            Me.columnSAID = MyBase.Columns("SAID")
            Me.columnEMID = MyBase.Columns("EMID")
            Me.columnCrewNo = MyBase.Columns("CrewNo")
            Me.columnSumOfRowingPointsNo = MyBase.Columns("SumOfRowingPointsNo")
            Me.columnSumOfScullingPointsNo = MyBase.Columns("SumOfScullingPointsNo")
            Me.columnAvgOfMastersAge = MyBase.Columns("AvgOfMastersAge")
            Me.columnMaxOfJuniorAge = MyBase.Columns("MaxOfJuniorAge")
            Me.columnMinOfJuniorAge = MyBase.Columns("MinOfJuniorAge")
            Me.columnMinOfMastersAge = MyBase.Columns("MinOfMastersAge")
            Me.columnAllJuniors = MyBase.Columns("AllJuniors")
            Me.columnAllMasters = MyBase.Columns("AllMasters")
            Me.columnSeniorAge = MyBase.Columns("SeniorAge")
            Me.columnSAName = MyBase.Columns("SAName")
            Me.columnSAMobile = MyBase.Columns("SAMobile")
            Me.columnSAEmail = MyBase.Columns("SAEmail")
            Me.columnSAHome = MyBase.Columns("SAHome")
            Me.columnSAWork = MyBase.Columns("SAWork")
            Me.columnClubIndexSAC = MyBase.Columns("ClubIndexSAC")
            Me.columnEMName = MyBase.Columns("EMName")
            Me.columnEMMobile = MyBase.Columns("EMMobile")
            Me.columnEMEmail = MyBase.Columns("EMEmail")
            Me.columnEMHome = MyBase.Columns("EMHome")
            Me.columnEMWork = MyBase.Columns("EMWork")
            Me.columnClubIndexEMC = MyBase.Columns("ClubIndexEMC")
            Me.columncompetition = MyBase.Columns("competition")
            Me.columnCompetitionDate = MyBase.Columns("CompetitionDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPaid = New Global.System.Data.DataColumn("Paid", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid)
            Me.columnPaidDate = New Global.System.Data.DataColumn("PaidDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaidDate)
            Me.columnWithdrawn = New Global.System.Data.DataColumn("Withdrawn", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWithdrawn)
            Me.columnScratched = New Global.System.Data.DataColumn("Scratched", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScratched)
            Me.columnOARAAccepted = New Global.System.Data.DataColumn("OARAAccepted", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOARAAccepted)
            Me.columnRefunded = New Global.System.Data.DataColumn("Refunded", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefunded)
            Me.columnRejected = New Global.System.Data.DataColumn("Rejected", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRejected)
            Me.columnComposite = New Global.System.Data.DataColumn("Composite", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComposite)
            Me.columnCrewNotes = New Global.System.Data.DataColumn("CrewNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNotes)
            Me.columnRegistered = New Global.System.Data.DataColumn("Registered", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistered)
            Me.columnCrewStr = New Global.System.Data.DataColumn("CrewStr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewStr)
            Me.columnCrewCost = New Global.System.Data.DataColumn("CrewCost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewCost)
            Me.columnSAID = New Global.System.Data.DataColumn("SAID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAID)
            Me.columnEMID = New Global.System.Data.DataColumn("EMID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMID)
            Me.columnCrewNo = New Global.System.Data.DataColumn("CrewNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNo)
            Me.columnSumOfRowingPointsNo = New Global.System.Data.DataColumn("SumOfRowingPointsNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumOfRowingPointsNo)
            Me.columnSumOfScullingPointsNo = New Global.System.Data.DataColumn("SumOfScullingPointsNo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumOfScullingPointsNo)
            Me.columnAvgOfMastersAge = New Global.System.Data.DataColumn("AvgOfMastersAge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvgOfMastersAge)
            Me.columnMaxOfJuniorAge = New Global.System.Data.DataColumn("MaxOfJuniorAge", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxOfJuniorAge)
            Me.columnMinOfJuniorAge = New Global.System.Data.DataColumn("MinOfJuniorAge", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinOfJuniorAge)
            Me.columnMinOfMastersAge = New Global.System.Data.DataColumn("MinOfMastersAge", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinOfMastersAge)
            Me.columnAllJuniors = New Global.System.Data.DataColumn("AllJuniors", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllJuniors)
            Me.columnAllMasters = New Global.System.Data.DataColumn("AllMasters", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllMasters)
            Me.columnSeniorAge = New Global.System.Data.DataColumn("SeniorAge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeniorAge)
            Me.columnSAName = New Global.System.Data.DataColumn("SAName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAName)
            Me.columnSAMobile = New Global.System.Data.DataColumn("SAMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAMobile)
            Me.columnSAEmail = New Global.System.Data.DataColumn("SAEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAEmail)
            Me.columnSAHome = New Global.System.Data.DataColumn("SAHome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAHome)
            Me.columnSAWork = New Global.System.Data.DataColumn("SAWork", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAWork)
            Me.columnClubIndexSAC = New Global.System.Data.DataColumn("ClubIndexSAC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubIndexSAC)
            Me.columnEMName = New Global.System.Data.DataColumn("EMName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMName)
            Me.columnEMMobile = New Global.System.Data.DataColumn("EMMobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMMobile)
            Me.columnEMEmail = New Global.System.Data.DataColumn("EMEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMEmail)
            Me.columnEMHome = New Global.System.Data.DataColumn("EMHome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMHome)
            Me.columnEMWork = New Global.System.Data.DataColumn("EMWork", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMWork)
            Me.columnClubIndexEMC = New Global.System.Data.DataColumn("ClubIndexEMC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClubIndexEMC)
            Me.columncompetition = New Global.System.Data.DataColumn("competition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompetition)
            Me.columnCompetitionDate = New Global.System.Data.DataColumn("CompetitionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionDate)
            Me.columnAllJuniors.AllowDBNull = false
            Me.columnAllMasters.AllowDBNull = false
            Me.columnSeniorAge.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryCrewSumsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryCrewSumsRow)
        End Function
    End Class
    
    Partial Public Class qryMembersDataTable
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryMembersRowChanged As qryMembersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryMembersRowChanging As qryMembersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryMembersRowDeleted As qryMembersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryMembersRowDeleting As qryMembersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryMembers"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExpiryMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpiryMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExpiryYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpiryYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MemberDOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberDOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MemberFirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MemberLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembersClubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembersClub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembersClubIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembersClubIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembersClubNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembersClubName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembersIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembersID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembershipIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembershipID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembershipNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembershipNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembershipNoFullColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembershipNoFull
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowingPointsNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowingPointsNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScullingPointsNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScullingPointsNo
            End Get
        End Property
    End Class
    
    Partial Public Class qryCrewEventDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BoatIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoatID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompositeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComposite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewStrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewStr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DivisionAssignedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDivisionAssigned
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OARAAcceptedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOARAAccepted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaymentTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RefundedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefunded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RegisteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RejectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRejected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScratchedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScratched
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WithdrawnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWithdrawn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEventID = MyBase.Columns("EventID")
            Me.columnEventNo = MyBase.Columns("EventNo")
            Me.columnEventName = MyBase.Columns("EventName")
            Me.columnEventIdentifierEL = MyBase.Columns("EventIdentifierEL")
            Me.columnFinalOrder = MyBase.Columns("FinalOrder")
            Me.columnCompetitionIDEL = MyBase.Columns("CompetitionIDEL")
            Me.columnNumberRowers = MyBase.Columns("NumberRowers")
            Me.columnEventType = MyBase.Columns("EventType")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnSculling = MyBase.Columns("Sculling")
            Me.columnCoxedEvent = MyBase.Columns("CoxedEvent")
            Me.columnARACrewStatus = MyBase.Columns("ARACrewStatus")
            Me.columnMinAge = MyBase.Columns("MinAge")
            Me.columnMaxAge = MyBase.Columns("MaxAge")
            Me.columnSubCat = MyBase.Columns("SubCat")
            Me.columnSponsorIDEL = MyBase.Columns("SponsorIDEL")
            Me.columnDrawString = MyBase.Columns("DrawString")
            Me.columnTrophyIDEL = MyBase.Columns("TrophyIDEL")
            Me.columnPageIndex = MyBase.Columns("PageIndex")
            Me.columnLightweight = MyBase.Columns("Lightweight")
            Me.columnBoatName = MyBase.Columns("BoatName")
            Me.columnDrawType = MyBase.Columns("DrawType")
            Me.columnFinalTime = MyBase.Columns("FinalTime")
            Me.columnBROEEventID = MyBase.Columns("BROEEventID")
            Me.columnCustomEventID = MyBase.Columns("CustomEventID")
            Me.columnEventInfo = MyBase.Columns("EventInfo")
            Me.columnEventNotes = MyBase.Columns("EventNotes")
            Me.columncrewrnd = MyBase.Columns("crewrnd")
            Me.columnCrewListID = MyBase.Columns("CrewListID")
            Me.columnARACrewIDCL = MyBase.Columns("ARACrewIDCL")
            Me.columnARACrewName = MyBase.Columns("ARACrewName")
            Me.columnCompetitionID = MyBase.Columns("CompetitionID")
            Me.columnEventIdentifier = MyBase.Columns("EventIdentifier")
            Me.columnOriginalEventIdentifier = MyBase.Columns("OriginalEventIdentifier")
            Me.columnSubmittingClub = MyBase.Columns("SubmittingClub")
            Me.columnDateSubmitted = MyBase.Columns("DateSubmitted")
            Me.columnPaid = MyBase.Columns("Paid")
            Me.columnPaidDate = MyBase.Columns("PaidDate")
            Me.columnWithdrawn = MyBase.Columns("Withdrawn")
            Me.columnScratched = MyBase.Columns("Scratched")
            Me.columnOARAAccepted = MyBase.Columns("OARAAccepted")
            Me.columnRefunded = MyBase.Columns("Refunded")
            Me.columnRejected = MyBase.Columns("Rejected")
            Me.columnComposite = MyBase.Columns("Composite")
            Me.columnCrewNotes = MyBase.Columns("CrewNotes")
            Me.columnRegistered = MyBase.Columns("Registered")
            Me.columnCrewStr = MyBase.Columns("CrewStr")
            Me.columnCrewCost = MyBase.Columns("CrewCost")
            Me.columnSAID = MyBase.Columns("SAID")
            Me.columnEMID = MyBase.Columns("EMID")
            Me.columnCrewNo = MyBase.Columns("CrewNo")
            Me.columnPaymentType = MyBase.Columns("PaymentType")
            Me.columnBoatID = MyBase.Columns("BoatID")
            Me.columnDivisionAssigned = MyBase.Columns("DivisionAssigned")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEventID = New Global.System.Data.DataColumn("EventID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventID)
            Me.columnEventNo = New Global.System.Data.DataColumn("EventNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventNo)
            Me.columnEventName = New Global.System.Data.DataColumn("EventName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventName)
            Me.columnEventIdentifierEL = New Global.System.Data.DataColumn("EventIdentifierEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventIdentifierEL)
            Me.columnFinalOrder = New Global.System.Data.DataColumn("FinalOrder", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalOrder)
            Me.columnCompetitionIDEL = New Global.System.Data.DataColumn("CompetitionIDEL", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionIDEL)
            Me.columnNumberRowers = New Global.System.Data.DataColumn("NumberRowers", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberRowers)
            Me.columnEventType = New Global.System.Data.DataColumn("EventType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventType)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnSculling = New Global.System.Data.DataColumn("Sculling", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSculling)
            Me.columnCoxedEvent = New Global.System.Data.DataColumn("CoxedEvent", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoxedEvent)
            Me.columnARACrewStatus = New Global.System.Data.DataColumn("ARACrewStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewStatus)
            Me.columnMinAge = New Global.System.Data.DataColumn("MinAge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinAge)
            Me.columnMaxAge = New Global.System.Data.DataColumn("MaxAge", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxAge)
            Me.columnSubCat = New Global.System.Data.DataColumn("SubCat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubCat)
            Me.columnSponsorIDEL = New Global.System.Data.DataColumn("SponsorIDEL", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorIDEL)
            Me.columnDrawString = New Global.System.Data.DataColumn("DrawString", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrawString)
            Me.columnTrophyIDEL = New Global.System.Data.DataColumn("TrophyIDEL", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrophyIDEL)
            Me.columnPageIndex = New Global.System.Data.DataColumn("PageIndex", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageIndex)
            Me.columnLightweight = New Global.System.Data.DataColumn("Lightweight", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLightweight)
            Me.columnBoatName = New Global.System.Data.DataColumn("BoatName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoatName)
            Me.columnDrawType = New Global.System.Data.DataColumn("DrawType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrawType)
            Me.columnFinalTime = New Global.System.Data.DataColumn("FinalTime", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFinalTime)
            Me.columnBROEEventID = New Global.System.Data.DataColumn("BROEEventID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBROEEventID)
            Me.columnCustomEventID = New Global.System.Data.DataColumn("CustomEventID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomEventID)
            Me.columnEventInfo = New Global.System.Data.DataColumn("EventInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventInfo)
            Me.columnEventNotes = New Global.System.Data.DataColumn("EventNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventNotes)
            Me.columncrewrnd = New Global.System.Data.DataColumn("crewrnd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncrewrnd)
            Me.columnCrewListID = New Global.System.Data.DataColumn("CrewListID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewListID)
            Me.columnARACrewIDCL = New Global.System.Data.DataColumn("ARACrewIDCL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewIDCL)
            Me.columnARACrewName = New Global.System.Data.DataColumn("ARACrewName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewName)
            Me.columnCompetitionID = New Global.System.Data.DataColumn("CompetitionID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionID)
            Me.columnEventIdentifier = New Global.System.Data.DataColumn("EventIdentifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventIdentifier)
            Me.columnOriginalEventIdentifier = New Global.System.Data.DataColumn("OriginalEventIdentifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginalEventIdentifier)
            Me.columnSubmittingClub = New Global.System.Data.DataColumn("SubmittingClub", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmittingClub)
            Me.columnDateSubmitted = New Global.System.Data.DataColumn("DateSubmitted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateSubmitted)
            Me.columnPaid = New Global.System.Data.DataColumn("Paid", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid)
            Me.columnPaidDate = New Global.System.Data.DataColumn("PaidDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaidDate)
            Me.columnWithdrawn = New Global.System.Data.DataColumn("Withdrawn", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWithdrawn)
            Me.columnScratched = New Global.System.Data.DataColumn("Scratched", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScratched)
            Me.columnOARAAccepted = New Global.System.Data.DataColumn("OARAAccepted", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOARAAccepted)
            Me.columnRefunded = New Global.System.Data.DataColumn("Refunded", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefunded)
            Me.columnRejected = New Global.System.Data.DataColumn("Rejected", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRejected)
            Me.columnComposite = New Global.System.Data.DataColumn("Composite", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComposite)
            Me.columnCrewNotes = New Global.System.Data.DataColumn("CrewNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNotes)
            Me.columnRegistered = New Global.System.Data.DataColumn("Registered", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistered)
            Me.columnCrewStr = New Global.System.Data.DataColumn("CrewStr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewStr)
            Me.columnCrewCost = New Global.System.Data.DataColumn("CrewCost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewCost)
            Me.columnSAID = New Global.System.Data.DataColumn("SAID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAID)
            Me.columnEMID = New Global.System.Data.DataColumn("EMID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMID)
            Me.columnCrewNo = New Global.System.Data.DataColumn("CrewNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNo)
            Me.columnPaymentType = New Global.System.Data.DataColumn("PaymentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentType)
            Me.columnBoatID = New Global.System.Data.DataColumn("BoatID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoatID)
            Me.columnDivisionAssigned = New Global.System.Data.DataColumn("DivisionAssigned", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDivisionAssigned)
            Me.columnEventID.AllowDBNull = false
            Me.columnFinalTime.AllowDBNull = false
            Me.columnCrewListID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryCrewEventRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryCrewEventRow)
        End Function
    End Class
    
    Partial Public Class qryWinnersbyEventDataTable
        
        Private columnEventID As Global.System.Data.DataColumn
        
        Private columnEventNo As Global.System.Data.DataColumn
        
        Private columnEventName As Global.System.Data.DataColumn
        
        Private columnEventIdentifierEL As Global.System.Data.DataColumn
        
        Private columnFinalOrder As Global.System.Data.DataColumn
        
        Private columnCompetitionID As Global.System.Data.DataColumn
        
        Private columnNumberRowers As Global.System.Data.DataColumn
        
        Private columnEventType As Global.System.Data.DataColumn
        
        Private columnGender As Global.System.Data.DataColumn
        
        Private columnSculling As Global.System.Data.DataColumn
        
        Private columnCoxedEvent As Global.System.Data.DataColumn
        
        Private columnARACrewStatus As Global.System.Data.DataColumn
        
        Private columnMinAge As Global.System.Data.DataColumn
        
        Private columnMaxAge As Global.System.Data.DataColumn
        
        Private columnSubCat As Global.System.Data.DataColumn
        
        Private columnSponsorIDEL As Global.System.Data.DataColumn
        
        Private columnDrawString As Global.System.Data.DataColumn
        
        Private columnTrophyIDEL As Global.System.Data.DataColumn
        
        Private columnPageIndex As Global.System.Data.DataColumn
        
        Private columnLightweight As Global.System.Data.DataColumn
        
        Private columnBoatName As Global.System.Data.DataColumn
        
        Private columnDrawType As Global.System.Data.DataColumn
        
        Private columnFinalTime As Global.System.Data.DataColumn
        
        Private columnSponsorID As Global.System.Data.DataColumn
        
        Private columnSponsorName As Global.System.Data.DataColumn
        
        Private columnSponsorPhoneNo As Global.System.Data.DataColumn
        
        Private columnSponsorLink As Global.System.Data.DataColumn
        
        Private columnSponsorImage As Global.System.Data.DataColumn
        
        Private columnSponsorNote As Global.System.Data.DataColumn
        
        Private columnCompetitionYear As Global.System.Data.DataColumn
        
        Private columnTrophyID As Global.System.Data.DataColumn
        
        Private columnTrophyName As Global.System.Data.DataColumn
        
        Private columnTrophyNote As Global.System.Data.DataColumn
        
        Private columnTrophyImage As Global.System.Data.DataColumn
        
        Private columnCrewCount As Global.System.Data.DataColumn
        
        Private columnRaceListID As Global.System.Data.DataColumn
        
        Private columnRaceNo As Global.System.Data.DataColumn
        
        Private columnRaceType As Global.System.Data.DataColumn
        
        Private columnRaceTime As Global.System.Data.DataColumn
        
        Private columnReTime As Global.System.Data.DataColumn
        
        Private columnCrewNo1 As Global.System.Data.DataColumn
        
        Private columnCrewNo2 As Global.System.Data.DataColumn
        
        Private columnCrewNoWin As Global.System.Data.DataColumn
        
        Private columnProgressToRace As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnCrewName1 As Global.System.Data.DataColumn
        
        Private columnCrewClub1 As Global.System.Data.DataColumn
        
        Private columnCrewName2 As Global.System.Data.DataColumn
        
        Private columnCrewClub2 As Global.System.Data.DataColumn
        
        Private columnCrewNameWin As Global.System.Data.DataColumn
        
        Private columnCrewClubWin As Global.System.Data.DataColumn
        
        Private columnWonBy As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryWinnersbyEventRowChanged As qryWinnersbyEventRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryWinnersbyEventRowChanging As qryWinnersbyEventRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryWinnersbyEventRowDeleted As qryWinnersbyEventRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryWinnersbyEventRowDeleting As qryWinnersbyEventRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryWinnersbyEvent"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BoatNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoatName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CoxedEventColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoxedEvent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewClub1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewClub1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewClub2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewClub2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewClubWinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewClubWin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNameWinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNameWin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNoWinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNoWin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DrawStringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrawString
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DrawTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrawType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventIdentifierELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventIdentifierEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FinalOrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalOrder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FinalTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LightweightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLightweight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumberRowersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumberRowers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PageIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPageIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProgressToRaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgressToRace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RaceListIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceListID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RaceNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RaceTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RaceTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRaceType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScullingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSculling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorIDELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorIDEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SponsorPhoneNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSponsorPhoneNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubCatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubCat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrophyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrophyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrophyIDELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrophyIDEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrophyImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrophyImage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrophyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrophyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TrophyNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrophyNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WonByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWonBy
            End Get
        End Property
    End Class
    
    Partial Public Class qryCrewSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewIDCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewIDCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewIDSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewIDS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ARACrewNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AllJuniorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllJuniors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AllMastersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllMasters
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AvgOfMastersAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvgOfMastersAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BowNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBowNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubIndexEMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubIndexEMC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubIndexSACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubIndexSAC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompositeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComposite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewListIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewListID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CrewStrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewStr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateSubmittedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateSubmitted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMHomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMHome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventIdentifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExpiryMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpiryMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExpiryYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpiryYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JuniorAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJuniorAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MastersAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMastersAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MaxOfJuniorAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxOfJuniorAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MemberDOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberDOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MemberFirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MemberLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembersClubIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembersClubIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembersClubNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembersClubName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembersIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembersID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembershipIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembershipID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembershipNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembershipNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MembershipNoFullColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembershipNoFull
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinOfJuniorAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinOfJuniorAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinOfMastersAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinOfMastersAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OARAAcceptedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOARAAccepted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OrigBownoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigBowno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OriginalEventIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalEventIdentifier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaidDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaidDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RefundedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefunded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RegisteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RejectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRejected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowingPointsNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowingPointsNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAHomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAHome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAMobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAMobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SANameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SAWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSAWork
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScratchedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScratched
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScullingPointsNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScullingPointsNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeniorAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeniorAge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmittingClubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmittingClub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SumOfRowingPointsNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumOfRowingPointsNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SumOfScullingPointsNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumOfScullingPointsNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WithdrawnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWithdrawn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property competitionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompetition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property competitionyearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompetitionyear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property crewrndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncrewrnd
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class qryDoubling1DataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
        
        Private columnMemberLastName As Global.System.Data.DataColumn
        
        Private columnMemberFirstName As Global.System.Data.DataColumn
        
        Private columnMembersClubName As Global.System.Data.DataColumn
        
        Private columnTotalEvents As Global.System.Data.DataColumn
        
        Private columnCrewListID As Global.System.Data.DataColumn
        
        Private columnCompetitionID As Global.System.Data.DataColumn
        
        Private columnCrewNo As Global.System.Data.DataColumn
        
        Private columnMinTime As Global.System.Data.DataColumn
        
        Private columnMaxTime As Global.System.Data.DataColumn
        
        Private columnFirstRaceNo As Global.System.Data.DataColumn
        
        Private columnLastRaceNo As Global.System.Data.DataColumn
        
        Private columnCompetition As Global.System.Data.DataColumn
        
        Private columnCompetitionDate As Global.System.Data.DataColumn
        
        Private columnTimeInt As Global.System.Data.DataColumn
        
        Private columnTimeDiff As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryDoubling1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMemberLastName = MyBase.Columns("MemberLastName")
            Me.columnMemberFirstName = MyBase.Columns("MemberFirstName")
            Me.columnMembersClubName = MyBase.Columns("MembersClubName")
            Me.columnTotalEvents = MyBase.Columns("TotalEvents")
            Me.columnCrewListID = MyBase.Columns("CrewListID")
            Me.columnCompetitionID = MyBase.Columns("CompetitionID")
            Me.columnCrewNo = MyBase.Columns("CrewNo")
            Me.columnMinTime = MyBase.Columns("MinTime")
            Me.columnMaxTime = MyBase.Columns("MaxTime")
            Me.columnFirstRaceNo = MyBase.Columns("FirstRaceNo")
            Me.columnLastRaceNo = MyBase.Columns("LastRaceNo")
            Me.columnCompetition = MyBase.Columns("Competition")
            Me.columnCompetitionDate = MyBase.Columns("CompetitionDate")
            Me.columnTimeInt = MyBase.Columns("TimeInt")
            Me.columnTimeDiff = MyBase.Columns("TimeDiff")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMemberLastName = New Global.System.Data.DataColumn("MemberLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberLastName)
            Me.columnMemberFirstName = New Global.System.Data.DataColumn("MemberFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberFirstName)
            Me.columnMembersClubName = New Global.System.Data.DataColumn("MembersClubName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembersClubName)
            Me.columnTotalEvents = New Global.System.Data.DataColumn("TotalEvents", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalEvents)
            Me.columnCrewListID = New Global.System.Data.DataColumn("CrewListID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewListID)
            Me.columnCompetitionID = New Global.System.Data.DataColumn("CompetitionID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionID)
            Me.columnCrewNo = New Global.System.Data.DataColumn("CrewNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNo)
            Me.columnMinTime = New Global.System.Data.DataColumn("MinTime", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinTime)
            Me.columnMaxTime = New Global.System.Data.DataColumn("MaxTime", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxTime)
            Me.columnFirstRaceNo = New Global.System.Data.DataColumn("FirstRaceNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstRaceNo)
            Me.columnLastRaceNo = New Global.System.Data.DataColumn("LastRaceNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastRaceNo)
            Me.columnCompetition = New Global.System.Data.DataColumn("Competition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetition)
            Me.columnCompetitionDate = New Global.System.Data.DataColumn("CompetitionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionDate)
            Me.columnTimeInt = New Global.System.Data.DataColumn("TimeInt", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeInt)
            Me.columnTimeDiff = New Global.System.Data.DataColumn("TimeDiff", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeDiff)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblSAContactRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSAContact = CType(Me.Table,tblSAContactDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class qryCrewCountRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryCrewCount = CType(Me.Table,qryCrewCountDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblSponsorsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSponsors = CType(Me.Table,tblSponsorsDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class qryCompetitionClubsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryCompetitionClubs = CType(Me.Table,qryCompetitionClubsDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class qryCompetitorDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryCompetitorDetails As qryCompetitorDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryCompetitorDetails = CType(Me.Table,qryCompetitorDetailsDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblUsersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblUsers = CType(Me.Table,tblUsersDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class qrySeatsCompetitorsRow
        Inherits Global.System.Data.DataRow
        
        Private tableqrySeatsCompetitors As qrySeatsCompetitorsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqrySeatsCompetitors = CType(Me.Table,qrySeatsCompetitorsDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class qryESTDrawRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryESTDraw = CType(Me.Table,qryESTDrawDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class qryCrewSumsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryCrewSums = CType(Me.Table,qryCrewSumsDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class qryCrewSummaryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryCrewSummary = CType(Me.Table,qryCrewSummaryDataTable)
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblImportRowChangeEventHandler(ByVal sender As Object, ByVal e As tblImportRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblImportRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblImportRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblImportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As tblImportRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub qryImportRowChangeEventHandler(ByVal sender As Object, ByVal e As qryImportRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class qryImportRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qryImportRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As qryImportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As qryImportRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub qryCrewDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As qryCrewDetailsRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class qryCrewDetailsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qryCrewDetailsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As qryCrewDetailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As qryCrewDetailsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub qryNoOppoRowChangeEventHandler(ByVal sender As Object, ByVal e As qryNoOppoRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class qryNoOppoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qryNoOppoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As qryNoOppoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As qryNoOppoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub qrySeatsCompetitorsRowChangeEventHandler(ByVal sender As Object, ByVal e As qrySeatsCompetitorsRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class qrySeatsCompetitorsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qrySeatsCompetitorsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As qrySeatsCompetitorsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As qrySeatsCompetitorsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub qryMembersRowChangeEventHandler(ByVal sender As Object, ByVal e As qryMembersRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class qryMembersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qryMembersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As qryMembersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As qryMembersRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub qryCrewEventRowChangeEventHandler(ByVal sender As Object, ByVal e As qryCrewEventRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class qryCrewEventRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qryCrewEventRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As qryCrewEventRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As qryCrewEventRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub qryWinnersbyEventRowChangeEventHandler(ByVal sender As Object, ByVal e As qryWinnersbyEventRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class qryWinnersbyEventRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qryWinnersbyEventRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As qryWinnersbyEventRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As qryWinnersbyEventRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub qryCrewSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As qryCrewSummaryRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class qryCrewSummaryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qryCrewSummaryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As qryCrewSummaryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As qryCrewSummaryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
