Partial Public Class TEMSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryNoOppoDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryNoOppoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddqryNoOppoRow(ByVal crewrnd As Integer, ByVal CrewListIDCC As Integer, ByVal ARACrewIDCLCC As UInteger, ByVal ARACrewName As String, ByVal CompetitionID As UInteger, ByVal EventIdentifierCC As String, ByVal OriginalEventIdentifier As String, ByVal SubmittingClub As String, ByVal DateSubmitted As Date, ByVal Paid As ULong, ByVal PaidDate As Date, ByVal Withdrawn As ULong, ByVal Scratched As ULong, ByVal ZENLANIAAccepted As ULong, ByVal Refunded As ULong, ByVal Rejected As ULong, ByVal Composite As String, ByVal CrewNotes As String, ByVal Registered As ULong, ByVal CrewStr As String, ByVal CrewCost As Double, ByVal SAID As Integer, ByVal EMID As Integer, ByVal CrewNo As Integer, ByVal PaymentType As String, ByVal BoatID As Integer, ByVal DivisionAssigned As Integer, ByVal CrewCount As Long, ByVal CrewListID As Integer, ByVal ARACrewIDCL As UInteger, ByVal EventIdentifier As String, ByVal SumOfRowingPointsNo As Decimal, ByVal SumOfScullingPointsNo As Decimal, ByVal AvgOfMastersAge As Decimal, ByVal MaxOfJuniorAge As Long, ByVal MinOfJuniorAge As Long, ByVal MinOfMastersAge As Long, ByVal AllJuniors As String, ByVal AllMasters As String, ByVal SeniorAge As String, ByVal MastersAge As Decimal, ByVal JuniorAge As Long, ByVal CompetitionIDSA As UInteger, ByVal SAName As String, ByVal SAMobile As String, ByVal SAEmail As String, ByVal SAHome As String, ByVal SAWork As String, ByVal ClubIndexSAC As String, ByVal EntrySec As ULong, ByVal competition As String, ByVal CompetitionDate As Date) As qryNoOppoRow
            Dim rowqryNoOppoRow As qryNoOppoRow = CType(Me.NewRow,qryNoOppoRow)
            Dim columnValuesArray() As Object = New Object() {crewrnd, CrewListIDCC, ARACrewIDCLCC, ARACrewName, CompetitionID, EventIdentifierCC, OriginalEventIdentifier, SubmittingClub, DateSubmitted, Paid, PaidDate, Withdrawn, Scratched, ZENLANIAAccepted, Refunded, Rejected, Composite, CrewNotes, Registered, CrewStr, CrewCost, SAID, EMID, CrewNo, PaymentType, BoatID, DivisionAssigned, CrewCount, CrewListID, ARACrewIDCL, EventIdentifier, SumOfRowingPointsNo, SumOfScullingPointsNo, AvgOfMastersAge, MaxOfJuniorAge, MinOfJuniorAge, MinOfMastersAge, AllJuniors, AllMasters, SeniorAge, MastersAge, JuniorAge, Nothing, CompetitionIDSA, SAName, SAMobile, SAEmail, SAHome, SAWork, ClubIndexSAC, EntrySec, competition, CompetitionDate}
            rowqryNoOppoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryNoOppoRow)
            Return rowqryNoOppoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryNoOppoDataTable = CType(MyBase.Clone,qryNoOppoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryNoOppoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncrewrnd = MyBase.Columns("crewrnd")
            Me.columnCrewListIDCC = MyBase.Columns("CrewListIDCC")
            Me.columnARACrewIDCLCC = MyBase.Columns("ARACrewIDCLCC")
            Me.columnARACrewName = MyBase.Columns("ARACrewName")
            Me.columnCompetitionID = MyBase.Columns("CompetitionID")
            Me.columnEventIdentifierCC = MyBase.Columns("EventIdentifierCC")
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
            Me.columnCrewCount = MyBase.Columns("CrewCount")
            Me.columnCrewListID = MyBase.Columns("CrewListID")
            Me.columnARACrewIDCL = MyBase.Columns("ARACrewIDCL")
            Me.columnEventIdentifier = MyBase.Columns("EventIdentifier")
            Me.columnSumOfRowingPointsNo = MyBase.Columns("SumOfRowingPointsNo")
            Me.columnSumOfScullingPointsNo = MyBase.Columns("SumOfScullingPointsNo")
            Me.columnAvgOfMastersAge = MyBase.Columns("AvgOfMastersAge")
            Me.columnMaxOfJuniorAge = MyBase.Columns("MaxOfJuniorAge")
            Me.columnMinOfJuniorAge = MyBase.Columns("MinOfJuniorAge")
            Me.columnMinOfMastersAge = MyBase.Columns("MinOfMastersAge")
            Me.columnAllJuniors = MyBase.Columns("AllJuniors")
            Me.columnAllMasters = MyBase.Columns("AllMasters")
            Me.columnSeniorAge = MyBase.Columns("SeniorAge")
            Me.columnMastersAge = MyBase.Columns("MastersAge")
            Me.columnJuniorAge = MyBase.Columns("JuniorAge")
            Me.columnSAContactID = MyBase.Columns("SAContactID")
            Me.columnCompetitionIDSA = MyBase.Columns("CompetitionIDSA")
            Me.columnSAName = MyBase.Columns("SAName")
            Me.columnSAMobile = MyBase.Columns("SAMobile")
            Me.columnSAEmail = MyBase.Columns("SAEmail")
            Me.columnSAHome = MyBase.Columns("SAHome")
            Me.columnSAWork = MyBase.Columns("SAWork")
            Me.columnClubIndexSAC = MyBase.Columns("ClubIndexSAC")
            Me.columnEntrySec = MyBase.Columns("EntrySec")
            Me.columncompetition = MyBase.Columns("competition")
            Me.columnCompetitionDate = MyBase.Columns("CompetitionDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columncrewrnd = New Global.System.Data.DataColumn("crewrnd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncrewrnd)
            Me.columnCrewListIDCC = New Global.System.Data.DataColumn("CrewListIDCC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewListIDCC)
            Me.columnARACrewIDCLCC = New Global.System.Data.DataColumn("ARACrewIDCLCC", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewIDCLCC)
            Me.columnARACrewName = New Global.System.Data.DataColumn("ARACrewName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewName)
            Me.columnCompetitionID = New Global.System.Data.DataColumn("CompetitionID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionID)
            Me.columnEventIdentifierCC = New Global.System.Data.DataColumn("EventIdentifierCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventIdentifierCC)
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
            Me.columnComposite = New Global.System.Data.DataColumn("Composite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnCrewCount = New Global.System.Data.DataColumn("CrewCount", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewCount)
            Me.columnCrewListID = New Global.System.Data.DataColumn("CrewListID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewListID)
            Me.columnARACrewIDCL = New Global.System.Data.DataColumn("ARACrewIDCL", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARACrewIDCL)
            Me.columnEventIdentifier = New Global.System.Data.DataColumn("EventIdentifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventIdentifier)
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
            Me.columnAllJuniors = New Global.System.Data.DataColumn("AllJuniors", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllJuniors)
            Me.columnAllMasters = New Global.System.Data.DataColumn("AllMasters", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllMasters)
            Me.columnSeniorAge = New Global.System.Data.DataColumn("SeniorAge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeniorAge)
            Me.columnMastersAge = New Global.System.Data.DataColumn("MastersAge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMastersAge)
            Me.columnJuniorAge = New Global.System.Data.DataColumn("JuniorAge", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJuniorAge)
            Me.columnSAContactID = New Global.System.Data.DataColumn("SAContactID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSAContactID)
            Me.columnCompetitionIDSA = New Global.System.Data.DataColumn("CompetitionIDSA", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionIDSA)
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
            Me.columnEntrySec = New Global.System.Data.DataColumn("EntrySec", GetType(ULong), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntrySec)
            Me.columncompetition = New Global.System.Data.DataColumn("competition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompetition)
            Me.columnCompetitionDate = New Global.System.Data.DataColumn("CompetitionDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompetitionDate)
            Me.columnCrewListIDCC.AllowDBNull = false
            Me.columnARACrewName.MaxLength = 45
            Me.columnEventIdentifierCC.MaxLength = 15
            Me.columnOriginalEventIdentifier.MaxLength = 15
            Me.columnSubmittingClub.MaxLength = 45
            Me.columnComposite.AllowDBNull = false
            Me.columnComposite.MaxLength = 3
            Me.columnCrewNotes.MaxLength = 1024
            Me.columnCrewStr.MaxLength = 45
            Me.columnPaymentType.MaxLength = 45
            Me.columnCrewCount.AllowDBNull = false
            Me.columnEventIdentifier.MaxLength = 15
            Me.columnAllJuniors.AllowDBNull = false
            Me.columnAllJuniors.MaxLength = 3
            Me.columnAllMasters.AllowDBNull = false
            Me.columnAllMasters.MaxLength = 3
            Me.columnSeniorAge.AllowDBNull = false
            Me.columnSeniorAge.MaxLength = 3
            Me.columnSAContactID.AutoIncrement = true
            Me.columnSAContactID.AutoIncrementSeed = -1
            Me.columnSAContactID.AutoIncrementStep = -1
            Me.columnSAName.MaxLength = 45
            Me.columnSAMobile.MaxLength = 45
            Me.columnSAEmail.MaxLength = 45
            Me.columnSAHome.MaxLength = 45
            Me.columnSAWork.MaxLength = 45
            Me.columnClubIndexSAC.MaxLength = 5
            Me.columncompetition.MaxLength = 45
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewqryNoOppoRow() As qryNoOppoRow
            Return CType(Me.NewRow,qryNoOppoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryNoOppoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryNoOppoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qryNoOppoRowChanged(Me, New qryNoOppoRowChangeEvent(CType(e.Row,qryNoOppoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qryNoOppoRowChanging(Me, New qryNoOppoRowChangeEvent(CType(e.Row,qryNoOppoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qryNoOppoRowDeleted(Me, New qryNoOppoRowChangeEvent(CType(e.Row,qryNoOppoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qryNoOppoRowDeleting(Me, New qryNoOppoRowChangeEvent(CType(e.Row,qryNoOppoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveqryNoOppoRow(ByVal row As qryNoOppoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TEMSDataSet = New TEMSDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "qryNoOppoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class qrySeatsCompetitorsDataTable
        Inherits Global.System.Data.TypedTableBase(Of qrySeatsCompetitorsRow)
        
        Private columnARACrewIDS As Global.System.Data.DataColumn
        
        Private columnCrewID As Global.System.Data.DataColumn
        
        Private columnOrigBowno As Global.System.Data.DataColumn
        
        Private columnBowNo As Global.System.Data.DataColumn
        
        Private columncompetitionyear As Global.System.Data.DataColumn
        
        Private columnMembersID As Global.System.Data.DataColumn
        
        Private columnMembershipNo As Global.System.Data.DataColumn
        
        Private columnMemberFirstName As Global.System.Data.DataColumn
        
        Private columnMemberLastName As Global.System.Data.DataColumn
        
        Private columnMemberDOB As Global.System.Data.DataColumn
        
        Private columnScullingPointsNo As Global.System.Data.DataColumn
        
        Private columnRowingPointsNo As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnMembershipID As Global.System.Data.DataColumn
        
        Private columnMembershipNoFull As Global.System.Data.DataColumn
        
        Private columnExpiryYear As Global.System.Data.DataColumn
        
        Private columnExpiryMonth As Global.System.Data.DataColumn
        
        Private columnMastersAge As Global.System.Data.DataColumn
        
        Private columnJuniorAge As Global.System.Data.DataColumn
        
        Private columnMembersClubIndex As Global.System.Data.DataColumn
        
        Private columnMembersClubName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qrySeatsCompetitors"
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
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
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
        Public ReadOnly Property CrewIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewID
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qrySeatsCompetitorsRowChanging As qrySeatsCompetitorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qrySeatsCompetitorsRowChanged As qrySeatsCompetitorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qrySeatsCompetitorsRowDeleting As qrySeatsCompetitorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qrySeatsCompetitorsRowDeleted As qrySeatsCompetitorsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qrySeatsCompetitorsRowDeleted(Me, New qrySeatsCompetitorsRowChangeEvent(CType(e.Row,qrySeatsCompetitorsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qrySeatsCompetitorsRowDeleting(Me, New qrySeatsCompetitorsRowChangeEvent(CType(e.Row,qrySeatsCompetitorsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveqrySeatsCompetitorsRow(ByVal row As qrySeatsCompetitorsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TEMSDataSet = New TEMSDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "qrySeatsCompetitorsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
