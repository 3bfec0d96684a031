'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SybeVio
    Inherits Global.System.Data.DataSet
    
    Private tablextblCompetitions As xtblCompetitionsDataTable
    
    Private tablextblEventList As xtblEventListDataTable
    
    Private tablextblSettings As xtblSettingsDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property xtblCompetitions() As xtblCompetitionsDataTable
        Get
            Return Me.tablextblCompetitions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property xtblEventList() As xtblEventListDataTable
        Get
            Return Me.tablextblEventList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property xtblSettings() As xtblSettingsDataTable
        Get
            Return Me.tablextblSettings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "SybeVio"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.tablextblCompetitions = New xtblCompetitionsDataTable()
        MyBase.Tables.Add(Me.tablextblCompetitions)
        Me.tablextblEventList = New xtblEventListDataTable()
        MyBase.Tables.Add(Me.tablextblEventList)
        Me.tablextblSettings = New xtblSettingsDataTable()
        MyBase.Tables.Add(Me.tablextblSettings)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class xtblCompetitionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
        
        Private columnxCompetitionID As Global.System.Data.DataColumn
        
        Private columnCompetition As Global.System.Data.DataColumn
        
        Private columnCompetitionDate As Global.System.Data.DataColumn
        
        Private columnCompetitionYear As Global.System.Data.DataColumn
        
        Private columnCompPage As Global.System.Data.DataColumn
        
        Private columnCompDraw As Global.System.Data.DataColumn
        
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
        Private Sub InitClass()
            Me.columnxCompetitionID = New Global.System.Data.DataColumn("xCompetitionID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxCompetitionID)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnxCompetitionID}, true))
            Me.columnxCompetitionID.AutoIncrement = true
            Me.columnxCompetitionID.AutoIncrementSeed = -1
            Me.columnxCompetitionID.AutoIncrementStep = -1
            Me.columnxCompetitionID.AllowDBNull = false
            Me.columnxCompetitionID.Unique = true
            Me.columnCompetition.AllowDBNull = false
            Me.columnCompetitionDate.AllowDBNull = false
            Me.columnCompetitionYear.AllowDBNull = false
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class xtblEventListDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
        
        Private columnxEventListID As Global.System.Data.DataColumn
        
        Private columnEventNo As Global.System.Data.DataColumn
        
        Private columnEventName As Global.System.Data.DataColumn
        
        Private columnEventIdentifier As Global.System.Data.DataColumn
        
        Private columnSponsorID As Global.System.Data.DataColumn
        
        Private columnDrawString As Global.System.Data.DataColumn
        
        Private columnCompetitionID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "xtblEventList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnxEventListID = New Global.System.Data.DataColumn("xEventListID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxEventListID)
            Me.columnEventNo = New Global.System.Data.DataColumn("EventNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventNo)
            Me.columnEventName = New Global.System.Data.DataColumn("EventName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventName)
            Me.columnEventIdentifier = New Global.System.Data.DataColumn("EventIdentifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventIdentifier)
            Me.columnSponsorID = New Global.System.Data.DataColumn("SponsorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSponsorID)
            Me.columnDrawString = New Global.System.Data.DataColumn("DrawString", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrawString)
            Me.columnCompetitionID = New Global.System.Data.DataColumn("CompetitionID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnxEventListID}, true))
            Me.columnxEventListID.AutoIncrement = true
            Me.columnxEventListID.AutoIncrementSeed = -1
            Me.columnxEventListID.AutoIncrementStep = -1
            Me.columnxEventListID.AllowDBNull = false
            Me.columnxEventListID.Unique = true
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class xtblSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Global.System.Data.DataRow)
        
        Private columnidxtblSettings As Global.System.Data.DataColumn
        
        Private columnBETAVersion As Global.System.Data.DataColumn
        
        Private columnALPHAVersion As Global.System.Data.DataColumn
        
        Private columnRCVersion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "xtblSettings"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidxtblSettings = New Global.System.Data.DataColumn("idxtblSettings", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxtblSettings)
            Me.columnBETAVersion = New Global.System.Data.DataColumn("BETAVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBETAVersion)
            Me.columnALPHAVersion = New Global.System.Data.DataColumn("ALPHAVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALPHAVersion)
            Me.columnRCVersion = New Global.System.Data.DataColumn("RCVersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCVersion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxtblSettings}, true))
            Me.columnidxtblSettings.AutoIncrement = true
            Me.columnidxtblSettings.AutoIncrementSeed = -1
            Me.columnidxtblSettings.AutoIncrementStep = -1
            Me.columnidxtblSettings.AllowDBNull = false
            Me.columnidxtblSettings.Unique = true
        End Sub
    End Class
    
End Class
