Option Strict Off
Option Explicit On

Partial Public Class TEMSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryCrewSummaryDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryCrewSummaryRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddqryCrewSummaryRow(ByVal crewrnd As Integer, ByVal CrewListID As Integer, ByVal ARACrewIDCL As Integer, ByVal ARACrewName As String, ByVal CompetitionID As UInteger, ByVal EventIdentifier As String, ByVal OriginalEventIdentifier As String, ByVal SubmittingClub As String, ByVal DateSubmitted As Date, ByVal Paid As ULong, ByVal PaidDate As Date, ByVal Withdrawn As ULong, ByVal Scratched As ULong, ByVal OARAAccepted As ULong, ByVal Refunded As ULong, ByVal Rejected As ULong, ByVal Composite As ULong, ByVal CrewNotes As String, ByVal Registered As ULong, ByVal CrewStr As String, ByVal CrewCost As Double, ByVal SAID As Integer, ByVal EMID As Integer, ByVal CrewNo As Integer, ByVal SumOfRowingPointsNo As Decimal, ByVal SumOfScullingPointsNo As Decimal, ByVal AvgOfMastersAge As Decimal, ByVal MaxOfJuniorAge As Long, ByVal MinOfJuniorAge As Long, ByVal MinOfMastersAge As Long, ByVal AllJuniors As Long, ByVal AllMasters As Long, ByVal SeniorAge As Long, ByVal SAName As String, ByVal SAMobile As String, ByVal SAEmail As String, ByVal SAHome As String, ByVal SAWork As String, ByVal ClubIndexSAC As String, ByVal EMName As String, ByVal EMMobile As String, ByVal EMEmail As String, ByVal EMHome As String, ByVal EMWork As String, ByVal ClubIndexEMC As String, ByVal competition As String, ByVal CompetitionDate As Date, ByVal ARACrewIDS As UInteger, ByVal CrewID As Integer, ByVal OrigBowno As String, ByVal BowNo As String, ByVal competitionyear As Integer, ByVal MembersID As UInteger, ByVal MembershipNo As UInteger, ByVal MemberFirstName As String, ByVal MemberLastName As String, ByVal MemberDOB As Date, ByVal ScullingPointsNo As UInteger, ByVal RowingPointsNo As UInteger, ByVal MembershipID As UInteger, ByVal MembershipNoFull As String, ByVal ExpiryYear As Integer, ByVal ExpiryMonth As Integer, ByVal MastersAge As Long, ByVal JuniorAge As Long, ByVal MembersClubIndex As String, ByVal MembersClubName As String) As qryCrewSummaryRow
            Dim qryCrewSummaryRowBuilder As qryCrewSummaryRow = CType(Me.NewRow,qryCrewSummaryRow)
            Dim columnValuesArray() As Object = New Object() {crewrnd, CrewListID, ARACrewIDCL, ARACrewName, CompetitionID, EventIdentifier, OriginalEventIdentifier, SubmittingClub, DateSubmitted, Paid, PaidDate, Withdrawn, Scratched, OARAAccepted, Refunded, Rejected, Composite, CrewNotes, Registered, CrewStr, CrewCost, SAID, EMID, CrewNo, SumOfRowingPointsNo, SumOfScullingPointsNo, AvgOfMastersAge, MaxOfJuniorAge, MinOfJuniorAge, MinOfMastersAge, AllJuniors, AllMasters, SeniorAge, SAName, SAMobile, SAEmail, SAHome, SAWork, ClubIndexSAC, EMName, EMMobile, EMEmail, EMHome, EMWork, ClubIndexEMC, competition, CompetitionDate, ARACrewIDS, CrewID, OrigBowno, BowNo, competitionyear, MembersID, MembershipNo, MemberFirstName, MemberLastName, MemberDOB, ScullingPointsNo, RowingPointsNo, Nothing, MembershipID, MembershipNoFull, ExpiryYear, ExpiryMonth, MastersAge, JuniorAge, MembersClubIndex, MembersClubName}
            qryCrewSummaryRowBuilder.ItemArray = columnValuesArray
            Me.Rows.Add(qryCrewSummaryRowBuilder)
            Return qryCrewSummaryRowBuilder
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByARACrewIDSCrewIDMembersIDID(ByVal ARACrewIDS As UInteger, ByVal CrewID As Integer, ByVal MembersID As UInteger, ByVal ID As Integer) As qryCrewSummaryRow
            Return CType(Me.Rows.Find(New Object() {ARACrewIDS, CrewID, MembersID, ID}),qryCrewSummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryCrewSummaryDataTable = CType(MyBase.Clone,qryCrewSummaryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryCrewSummaryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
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
            Me.columnAllJuniors = New Global.System.Data.DataColumn("AllJuniors", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllJuniors)
            Me.columnAllMasters = New Global.System.Data.DataColumn("AllMasters", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllMasters)
            Me.columnSeniorAge = New Global.System.Data.DataColumn("SeniorAge", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnARACrewIDS = New Global.System.Data.DataColumn("ARACrewIDS", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewIDS)
            Me.columnCrewID = New Global.System.Data.DataColumn("CrewID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewID)
            Me.columnOrigBowno = New Global.System.Data.DataColumn("OrigBowno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigBowno)
            Me.columnBowNo = New Global.System.Data.DataColumn("BowNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBowNo)
            Me.columncompetitionyear = New Global.System.Data.DataColumn("competitionyear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompetitionyear)
            Me.columnMembersID = New Global.System.Data.DataColumn("MembersID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembersID)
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
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnARACrewIDS, Me.columnCrewID, Me.columnMembersID, Me.columnID}, true))
            Me.columnCrewListID.AllowDBNull = false
            Me.columnARACrewName.MaxLength = 45
            Me.columnEventIdentifier.MaxLength = 15
            Me.columnOriginalEventIdentifier.MaxLength = 15
            Me.columnSubmittingClub.MaxLength = 45
            Me.columnCrewNotes.MaxLength = 1024
            Me.columnCrewStr.MaxLength = 45
            Me.columnSAName.MaxLength = 45
            Me.columnSAMobile.MaxLength = 45
            Me.columnSAEmail.MaxLength = 45
            Me.columnSAHome.MaxLength = 45
            Me.columnSAWork.MaxLength = 45
            Me.columnClubIndexSAC.MaxLength = 5
            Me.columnEMName.MaxLength = 45
            Me.columnEMMobile.MaxLength = 45
            Me.columnEMEmail.MaxLength = 45
            Me.columnEMHome.MaxLength = 45
            Me.columnEMWork.MaxLength = 45
            Me.columnClubIndexEMC.MaxLength = 5
            Me.columncompetition.MaxLength = 45
            Me.columnARACrewIDS.AllowDBNull = false
            Me.columnCrewID.AllowDBNull = false
            Me.columnOrigBowno.MaxLength = 5
            Me.columnBowNo.MaxLength = 5
            Me.columnMembersID.AllowDBNull = false
            Me.columnMemberFirstName.MaxLength = 45
            Me.columnMemberLastName.MaxLength = 45
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnMembershipNoFull.MaxLength = 45
            Me.columnMembersClubIndex.MaxLength = 5
            Me.columnMembersClubName.MaxLength = 45
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewqryCrewSummaryRow() As qryCrewSummaryRow
            Return CType(Me.NewRow,qryCrewSummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryCrewSummaryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryCrewSummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qryCrewSummaryRowChangedEvent) Is Nothing) Then
                RaiseEvent qryCrewSummaryRowChanged(Me, New qryCrewSummaryRowChangeEvent(CType(e.Row,qryCrewSummaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qryCrewSummaryRowChangingEvent) Is Nothing) Then
                RaiseEvent qryCrewSummaryRowChanging(Me, New qryCrewSummaryRowChangeEvent(CType(e.Row,qryCrewSummaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qryCrewSummaryRowDeletedEvent) Is Nothing) Then
                RaiseEvent qryCrewSummaryRowDeleted(Me, New qryCrewSummaryRowChangeEvent(CType(e.Row,qryCrewSummaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qryCrewSummaryRowDeletingEvent) Is Nothing) Then
                RaiseEvent qryCrewSummaryRowDeleting(Me, New qryCrewSummaryRowChangeEvent(CType(e.Row,qryCrewSummaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveqryCrewSummaryRow(ByVal row As qryCrewSummaryRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
