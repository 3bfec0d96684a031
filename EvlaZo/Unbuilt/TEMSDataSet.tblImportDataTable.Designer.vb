Partial Public Class TEMSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblImportDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblImportRow)
        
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
        
        Private columnBROEEventID As Global.System.Data.DataColumn
        
        Private columnCustomEventID As Global.System.Data.DataColumn
        
        Private columnEventInfo As Global.System.Data.DataColumn
        
        Private columnEventNotes As Global.System.Data.DataColumn
        
        Private columnCompositeCode As Global.System.Data.DataColumn
        
        Private columnEntriesSecName As Global.System.Data.DataColumn
        
        Private columnEntriesSecEmail As Global.System.Data.DataColumn
        
        Private columnClubNotes As Global.System.Data.DataColumn
        
        Private columnCompetitionNotes As Global.System.Data.DataColumn
        
        Private columnBoatID As Global.System.Data.DataColumn
        
        Private columnBoatCode As Global.System.Data.DataColumn
        
        Private columnDivisionAssigned As Global.System.Data.DataColumn
        
        Private columnEmergencyContactHome As Global.System.Data.DataColumn
        
        Private columnEmergencyContactWork As Global.System.Data.DataColumn
        
        Private columnPaymentType As Global.System.Data.DataColumn
        
        Private columnCrewBoatName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EntriesSecEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntriesSecEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClubNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClubNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompetitionNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompetitionNotes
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
        Public ReadOnly Property BoatCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoatCode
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
        Public ReadOnly Property EmergencyContactHomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmergencyContactHome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EmergencyContactWorkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmergencyContactWork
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
        Public ReadOnly Property CrewBoatNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewBoatName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblImportRow
            Get
                Return CType(Me.Rows(index),tblImportRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblImportRowChanging As tblImportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblImportRowChanged As tblImportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblImportRowDeleting As tblImportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblImportRowDeleted As tblImportRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtblImportRow(ByVal row As tblImportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtblImportRow(ByVal ImportID As UInteger, ByVal CompetitionID As UInteger, ByVal CompetitionYear As Short, ByVal Imported As Byte(), ByVal NumberRowers As UInteger, ByVal Sculling As ULong, ByVal CoxedEvent As ULong, ByVal Gender As String, ByVal EventType As String, ByVal MaxAge As Integer, ByVal SubCat As String, ByVal MinAge As Integer, ByVal ARACrewStatus As String, ByVal Lightweight As ULong, ByVal BespokeClassification As String, ByVal BoatName As String, ByVal AllowQualify As ULong, ByVal EventIdentifier As String, ByVal SubmittingClub As String, ByVal SubmittingClubIndex As String, ByVal ARACrewID As UInteger, ByVal ARACrewName As String, ByVal CrewPriority As Integer, ByVal BowNo As String, ByVal Surname As String, ByVal FirstNames As String, ByVal DofB As Date, ByVal Weight As UInteger, ByVal RowingPoints As String, ByVal ScullingPoints As String, ByVal Cox As ULong, ByVal MembershipNo As String, ByVal MembersClub As String, ByVal MembersClubIndex As String, ByVal DateSubmitted As Date, ByVal Paid As ULong, ByVal PaidDate As Date, ByVal Withdrawn As ULong, ByVal Scratched As ULong, ByVal OARAAccepted As ULong, ByVal Refunded As ULong, ByVal Rejected As ULong, ByVal EmergencyContact As String, ByVal EmergencyContactMobile As String, ByVal EmergencyContactEmail As String, ByVal SubmittingOARAAdministrator As String, ByVal SubmittingOARAAdministratorHomePhone As String, ByVal SubmittingOARAAdministratorWorkPhone As String, ByVal SubmittingOARAAdministratorMobilePhone As String, ByVal SubmittingOARAAdministratorEmail As String, ByVal Coach As String, ByVal BoatingPermissionClub As String, ByVal BoatingPermissionClubIndex As String, ByVal Composite As ULong, ByVal CrewNotes As String, ByVal RowingPointsNo As UInteger, ByVal ScullingPointsNo As UInteger, ByVal BROEEventID As Integer, ByVal CustomEventID As String, ByVal EventInfo As String, ByVal EventNotes As String, ByVal CompositeCode As String, ByVal EntriesSecName As String, ByVal EntriesSecEmail As String, ByVal ClubNotes As String, ByVal CompetitionNotes As String, ByVal BoatID As Integer, ByVal BoatCode As String, ByVal DivisionAssigned As Integer, ByVal EmergencyContactHome As String, ByVal EmergencyContactWork As String, ByVal PaymentType As String, ByVal CrewBoatName As String) As tblImportRow
            Dim rowtblImportRow As tblImportRow = CType(Me.NewRow,tblImportRow)
            Dim columnValuesArray() As Object = New Object() {ImportID, CompetitionID, CompetitionYear, Imported, NumberRowers, Sculling, CoxedEvent, Gender, EventType, MaxAge, SubCat, MinAge, ARACrewStatus, Lightweight, BespokeClassification, BoatName, AllowQualify, EventIdentifier, SubmittingClub, SubmittingClubIndex, ARACrewID, ARACrewName, CrewPriority, BowNo, Surname, FirstNames, DofB, Weight, RowingPoints, ScullingPoints, Cox, MembershipNo, MembersClub, MembersClubIndex, DateSubmitted, Paid, PaidDate, Withdrawn, Scratched, OARAAccepted, Refunded, Rejected, EmergencyContact, EmergencyContactMobile, EmergencyContactEmail, SubmittingOARAAdministrator, SubmittingOARAAdministratorHomePhone, SubmittingOARAAdministratorWorkPhone, SubmittingOARAAdministratorMobilePhone, SubmittingOARAAdministratorEmail, Coach, BoatingPermissionClub, BoatingPermissionClubIndex, Composite, CrewNotes, RowingPointsNo, ScullingPointsNo, BROEEventID, CustomEventID, EventInfo, EventNotes, CompositeCode, EntriesSecName, EntriesSecEmail, ClubNotes, CompetitionNotes, BoatID, BoatCode, DivisionAssigned, EmergencyContactHome, EmergencyContactWork, PaymentType, CrewBoatName}
            rowtblImportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblImportRow)
            Return rowtblImportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByImportID(ByVal ImportID As UInteger) As tblImportRow
            Return CType(Me.Rows.Find(New Object() {ImportID}),tblImportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblImportDataTable = CType(MyBase.Clone,tblImportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblImportDataTable()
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
            Me.columnBROEEventID = MyBase.Columns("BROEEventID")
            Me.columnCustomEventID = MyBase.Columns("CustomEventID")
            Me.columnEventInfo = MyBase.Columns("EventInfo")
            Me.columnEventNotes = MyBase.Columns("EventNotes")
            Me.columnCompositeCode = MyBase.Columns("CompositeCode")
            Me.columnEntriesSecName = MyBase.Columns("EntriesSecName")
            Me.columnEntriesSecEmail = MyBase.Columns("EntriesSecEmail")
            Me.columnClubNotes = MyBase.Columns("ClubNotes")
            Me.columnCompetitionNotes = MyBase.Columns("CompetitionNotes")
            Me.columnBoatID = MyBase.Columns("BoatID")
            Me.columnBoatCode = MyBase.Columns("BoatCode")
            Me.columnDivisionAssigned = MyBase.Columns("DivisionAssigned")
            Me.columnEmergencyContactHome = MyBase.Columns("EmergencyContactHome")
            Me.columnEmergencyContactWork = MyBase.Columns("EmergencyContactWork")
            Me.columnPaymentType = MyBase.Columns("PaymentType")
            Me.columnCrewBoatName = MyBase.Columns("CrewBoatName")
        End Sub
        
    End Class
    
End Class
