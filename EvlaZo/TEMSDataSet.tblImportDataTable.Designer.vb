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
        Public Overloads Function AddtblImportRow( _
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
                    ByVal BROEEventID As Integer,  _
                    ByVal CustomEventID As String,  _
                    ByVal EventInfo As String,  _
                    ByVal EventNotes As String,  _
                    ByVal CompositeCode As String,  _
                    ByVal EntriesSecName As String,  _
                    ByVal EntriesSecEmail As String,  _
                    ByVal ClubNotes As String,  _
                    ByVal CompetitionNotes As String,  _
                    ByVal BoatID As Integer,  _
                    ByVal BoatCode As String,  _
                    ByVal DivisionAssigned As Integer,  _
                    ByVal EmergencyContactHome As String,  _
                    ByVal EmergencyContactWork As String,  _
                    ByVal PaymentType As String,  _
                    ByVal CrewBoatName As String) As tblImportRow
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
        Public ReadOnly Property CompositeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComposite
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BROEEventIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBROEEventID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CustomEventIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomEventID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EventNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompositeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompositeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EntriesSecNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntriesSecName
            End Get
        End Property
        
    End Class
    
End Class
