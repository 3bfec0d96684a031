Partial Public Class TEMSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryImportDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryImportRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryImportRowChanging As qryImportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryImportRowChanged As qryImportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryImportRowDeleting As qryImportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryImportRowDeleted As qryImportRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddqryImportRow(ByVal row As qryImportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddqryImportRow( _
                    ByVal ImportID As UInteger,  _
                    ByVal CompetitionID As UInteger,  _
                    ByVal CompetitionYear As Short,  _
                    ByVal Imported() As Byte,  _
                    ByVal NumberRowers As UInteger,  _
                    ByVal Sculling As ULong,  _
                    ByVal CoxedEvent As ULong,  _
                    ByVal Gender As String,  _
                    ByVal EventType As String,  _
                    ByVal MaxAge As Integer,  _
                    ByVal SubCat As String,  _
                    ByVal MinAge As Integer,  _
                    ByVal ARACrewStatus As String,  _
                    ByVal Lightweight As ULong,  _
                    ByVal BespokeClassification As String,  _
                    ByVal BoatName As String,  _
                    ByVal AllowQualify As ULong,  _
                    ByVal EventIdentifier As String,  _
                    ByVal SubmittingClub As String,  _
                    ByVal SubmittingClubIndex As String,  _
                    ByVal ARACrewID As UInteger,  _
                    ByVal ARACrewName As String,  _
                    ByVal CrewPriority As Integer,  _
                    ByVal BowNo As String,  _
                    ByVal Surname As String,  _
                    ByVal FirstNames As String,  _
                    ByVal DofB As Date,  _
                    ByVal Weight As UInteger,  _
                    ByVal RowingPoints As String,  _
                    ByVal ScullingPoints As String,  _
                    ByVal Cox As ULong,  _
                    ByVal MembershipNo As String,  _
                    ByVal MembersClub As String,  _
                    ByVal MembersClubIndex As String,  _
                    ByVal DateSubmitted As Date,  _
                    ByVal Paid As ULong,  _
                    ByVal PaidDate As Date,  _
                    ByVal Withdrawn As ULong,  _
                    ByVal Scratched As ULong,  _
                    ByVal OARAAccepted As ULong,  _
                    ByVal Refunded As ULong,  _
                    ByVal Rejected As ULong,  _
                    ByVal EmergencyContact As String,  _
                    ByVal EmergencyContactMobile As String,  _
                    ByVal EmergencyContactEmail As String,  _
                    ByVal SubmittingOARAAdministrator As String,  _
                    ByVal SubmittingOARAAdministratorHomePhone As String,  _
                    ByVal SubmittingOARAAdministratorWorkPhone As String,  _
                    ByVal SubmittingOARAAdministratorMobilePhone As String,  _
                    ByVal SubmittingOARAAdministratorEmail As String,  _
                    ByVal Coach As String,  _
                    ByVal BoatingPermissionClub As String,  _
                    ByVal BoatingPermissionClubIndex As String,  _
                    ByVal Composite As ULong,  _
                    ByVal CrewNotes As String,  _
                    ByVal RowingPointsNo As UInteger,  _
                    ByVal ScullingPointsNo As UInteger,  _
                    ByVal MembershipNoPre As String,  _
                    ByVal MembershipNoSuf As String,  _
                    ByVal MembershipExprYear As String,  _
                    ByVal MembershipExprMon As String) As qryImportRow
            Dim rowqryImportRow As qryImportRow = CType(Me.NewRow,qryImportRow)
            Dim columnValuesArray() As Object = New Object() {ImportID, CompetitionID, CompetitionYear, Imported, NumberRowers, Sculling, CoxedEvent, Gender, EventType, MaxAge, SubCat, MinAge, ARACrewStatus, Lightweight, BespokeClassification, BoatName, AllowQualify, EventIdentifier, SubmittingClub, SubmittingClubIndex, ARACrewID, ARACrewName, CrewPriority, BowNo, Surname, FirstNames, DofB, Weight, RowingPoints, ScullingPoints, Cox, MembershipNo, MembersClub, MembersClubIndex, DateSubmitted, Paid, PaidDate, Withdrawn, Scratched, OARAAccepted, Refunded, Rejected, EmergencyContact, EmergencyContactMobile, EmergencyContactEmail, SubmittingOARAAdministrator, SubmittingOARAAdministratorHomePhone, SubmittingOARAAdministratorWorkPhone, SubmittingOARAAdministratorMobilePhone, SubmittingOARAAdministratorEmail, Coach, BoatingPermissionClub, BoatingPermissionClubIndex, Composite, CrewNotes, RowingPointsNo, ScullingPointsNo, MembershipNoPre, MembershipNoSuf, MembershipExprYear, MembershipExprMon}
            rowqryImportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryImportRow)
            Return rowqryImportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByImportID(ByVal ImportID As UInteger) As qryImportRow
            Return CType(Me.Rows.Find(New Object() {ImportID}),qryImportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryImportDataTable = CType(MyBase.Clone,qryImportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryImportDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnImportID = MyBase.Columns("ImportID")
            Me.columnCompetitionID = MyBase.Columns("CompetitionID")
            Me.columnCompetitionYear = MyBase.Columns("CompetitionYear")
            Me.columnImported = MyBase.Columns("Imported")
            Me.columnNumberRowers = MyBase.Columns("NumberRowers")
            Me.columnSculling = MyBase.Columns("Sculling")
            Me.columnCoxedEvent = MyBase.Columns("CoxedEvent")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnEventType = MyBase.Columns("EventType")
            Me.columnMaxAge = MyBase.Columns("MaxAge")
            Me.columnSubCat = MyBase.Columns("SubCat")
            Me.columnMinAge = MyBase.Columns("MinAge")
            Me.columnARACrewStatus = MyBase.Columns("ARACrewStatus")
            Me.columnLightweight = MyBase.Columns("Lightweight")
            Me.columnBespokeClassification = MyBase.Columns("BespokeClassification")
            Me.columnBoatName = MyBase.Columns("BoatName")
            Me.columnAllowQualify = MyBase.Columns("AllowQualify")
            Me.columnEventIdentifier = MyBase.Columns("EventIdentifier")
            Me.columnSubmittingClub = MyBase.Columns("SubmittingClub")
            Me.columnSubmittingClubIndex = MyBase.Columns("SubmittingClubIndex")
            Me.columnARACrewID = MyBase.Columns("ARACrewID")
            Me.columnARACrewName = MyBase.Columns("ARACrewName")
            Me.columnCrewPriority = MyBase.Columns("CrewPriority")
            Me.columnBowNo = MyBase.Columns("BowNo")
            Me.columnSurname = MyBase.Columns("Surname")
            Me.columnFirstNames = MyBase.Columns("FirstNames")
            Me.columnDofB = MyBase.Columns("DofB")
            Me.columnWeight = MyBase.Columns("Weight")
            Me.columnRowingPoints = MyBase.Columns("RowingPoints")
            Me.columnScullingPoints = MyBase.Columns("ScullingPoints")
            Me.columnCox = MyBase.Columns("Cox")
            Me.columnMembershipNo = MyBase.Columns("MembershipNo")
            Me.columnMembersClub = MyBase.Columns("MembersClub")
            Me.columnMembersClubIndex = MyBase.Columns("MembersClubIndex")
            Me.columnDateSubmitted = MyBase.Columns("DateSubmitted")
            Me.columnPaid = MyBase.Columns("Paid")
            Me.columnPaidDate = MyBase.Columns("PaidDate")
            Me.columnWithdrawn = MyBase.Columns("Withdrawn")
            Me.columnScratched = MyBase.Columns("Scratched")
            Me.columnOARAAccepted = MyBase.Columns("OARAAccepted")
            Me.columnRefunded = MyBase.Columns("Refunded")
            Me.columnRejected = MyBase.Columns("Rejected")
            Me.columnEmergencyContact = MyBase.Columns("EmergencyContact")
            Me.columnEmergencyContactMobile = MyBase.Columns("EmergencyContactMobile")
            Me.columnEmergencyContactEmail = MyBase.Columns("EmergencyContactEmail")
            Me.columnSubmittingOARAAdministrator = MyBase.Columns("SubmittingOARAAdministrator")
            Me.columnSubmittingOARAAdministratorHomePhone = MyBase.Columns("SubmittingOARAAdministratorHomePhone")
            Me.columnSubmittingOARAAdministratorWorkPhone = MyBase.Columns("SubmittingOARAAdministratorWorkPhone")
            Me.columnSubmittingOARAAdministratorMobilePhone = MyBase.Columns("SubmittingOARAAdministratorMobilePhone")
            Me.columnSubmittingOARAAdministratorEmail = MyBase.Columns("SubmittingOARAAdministratorEmail")
            Me.columnCoach = MyBase.Columns("Coach")
            Me.columnBoatingPermissionClub = MyBase.Columns("BoatingPermissionClub")
            Me.columnBoatingPermissionClubIndex = MyBase.Columns("BoatingPermissionClubIndex")
            Me.columnComposite = MyBase.Columns("Composite")
            Me.columnCrewNotes = MyBase.Columns("CrewNotes")
            Me.columnRowingPointsNo = MyBase.Columns("RowingPointsNo")
            Me.columnScullingPointsNo = MyBase.Columns("ScullingPointsNo")
            Me.columnMembershipNoPre = MyBase.Columns("MembershipNoPre")
            Me.columnMembershipNoSuf = MyBase.Columns("MembershipNoSuf")
            Me.columnMembershipExprYear = MyBase.Columns("MembershipExprYear")
            Me.columnMembershipExprMon = MyBase.Columns("MembershipExprMon")
        End Sub
        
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
            Me.columnMembershipNoPre = New Global.System.Data.DataColumn("MembershipNoPre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembershipNoPre)
            Me.columnMembershipNoSuf = New Global.System.Data.DataColumn("MembershipNoSuf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembershipNoSuf)
            Me.columnMembershipExprYear = New Global.System.Data.DataColumn("MembershipExprYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembershipExprYear)
            Me.columnMembershipExprMon = New Global.System.Data.DataColumn("MembershipExprMon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembershipExprMon)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnImportID}, true))
            Me.columnImportID.AllowDBNull = false
            Me.columnImportID.Unique = true
            Me.columnGender.MaxLength = 8
            Me.columnEventType.MaxLength = 10
            Me.columnSubCat.MaxLength = 10
            Me.columnARACrewStatus.MaxLength = 20
            Me.columnBespokeClassification.MaxLength = 45
            Me.columnBoatName.MaxLength = 8
            Me.columnEventIdentifier.MaxLength = 15
            Me.columnSubmittingClub.MaxLength = 45
            Me.columnSubmittingClubIndex.MaxLength = 8
            Me.columnARACrewName.MaxLength = 45
            Me.columnBowNo.MaxLength = 5
            Me.columnSurname.MaxLength = 45
            Me.columnFirstNames.MaxLength = 45
            Me.columnRowingPoints.MaxLength = 4
            Me.columnScullingPoints.MaxLength = 4
            Me.columnMembershipNo.MaxLength = 20
            Me.columnMembersClub.MaxLength = 45
            Me.columnMembersClubIndex.MaxLength = 8
            Me.columnEmergencyContact.MaxLength = 45
            Me.columnEmergencyContactMobile.MaxLength = 45
            Me.columnEmergencyContactEmail.MaxLength = 45
            Me.columnSubmittingOARAAdministrator.MaxLength = 45
            Me.columnSubmittingOARAAdministratorHomePhone.MaxLength = 45
            Me.columnSubmittingOARAAdministratorWorkPhone.MaxLength = 45
            Me.columnSubmittingOARAAdministratorMobilePhone.MaxLength = 45
            Me.columnSubmittingOARAAdministratorEmail.MaxLength = 45
            Me.columnCoach.MaxLength = 45
            Me.columnBoatingPermissionClub.MaxLength = 45
            Me.columnBoatingPermissionClubIndex.MaxLength = 8
            Me.columnCrewNotes.MaxLength = 255
            Me.columnMembershipNoPre.MaxLength = 8
            Me.columnMembershipNoSuf.MaxLength = 6
            Me.columnMembershipExprYear.MaxLength = 4
            Me.columnMembershipExprMon.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewqryImportRow() As qryImportRow
            Return CType(Me.NewRow,qryImportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryImportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryImportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qryImportRowChangedEvent) Is Nothing) Then
                RaiseEvent qryImportRowChanged(Me, New qryImportRowChangeEvent(CType(e.Row,qryImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qryImportRowChangingEvent) Is Nothing) Then
                RaiseEvent qryImportRowChanging(Me, New qryImportRowChangeEvent(CType(e.Row,qryImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qryImportRowDeletedEvent) Is Nothing) Then
                RaiseEvent qryImportRowDeleted(Me, New qryImportRowChangeEvent(CType(e.Row,qryImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qryImportRowDeletingEvent) Is Nothing) Then
                RaiseEvent qryImportRowDeleting(Me, New qryImportRowChangeEvent(CType(e.Row,qryImportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveqryImportRow(ByVal row As qryImportRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
