Option Strict Off
Option Explicit On

Partial Public Class TEMSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryWinnersbyEventDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryWinnersbyEventRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddqryWinnersbyEventRow(ByVal row As qryWinnersbyEventRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddqryWinnersbyEventRow( _
                    ByVal EventID As UInteger,  _
                    ByVal EventNo As Integer,  _
                    ByVal EventName As String,  _
                    ByVal EventIdentifierEL As String,  _
                    ByVal FinalOrder As UInteger,  _
                    ByVal CompetitionID As UInteger,  _
                    ByVal NumberRowers As UInteger,  _
                    ByVal EventType As String,  _
                    ByVal Gender As String,  _
                    ByVal Sculling As ULong,  _
                    ByVal CoxedEvent As ULong,  _
                    ByVal ARACrewStatus As String,  _
                    ByVal MinAge As Integer,  _
                    ByVal MaxAge As Integer,  _
                    ByVal SubCat As String,  _
                    ByVal SponsorIDEL As UInteger,  _
                    ByVal DrawString As String,  _
                    ByVal TrophyIDEL As UInteger,  _
                    ByVal PageIndex As Double,  _
                    ByVal Lightweight As ULong,  _
                    ByVal BoatName As String,  _
                    ByVal DrawType As Integer,  _
                    ByVal FinalTime As System.TimeSpan,  _
                    ByVal SponsorID As UInteger,  _
                    ByVal SponsorName As String,  _
                    ByVal SponsorPhoneNo As String,  _
                    ByVal SponsorLink As String,  _
                    ByVal SponsorImage() As Byte,  _
                    ByVal SponsorNote As String,  _
                    ByVal CompetitionYear As Short,  _
                    ByVal TrophyID As UInteger,  _
                    ByVal TrophyName As String,  _
                    ByVal TrophyNote As String,  _
                    ByVal TrophyImage() As Byte,  _
                    ByVal CrewCount As Long,  _
                    ByVal RaceListID As UInteger,  _
                    ByVal RaceNo As Integer,  _
                    ByVal RaceType As String,  _
                    ByVal RaceTime As System.TimeSpan,  _
                    ByVal ReTime As String,  _
                    ByVal CrewNo1 As UInteger,  _
                    ByVal CrewNo2 As UInteger,  _
                    ByVal CrewNoWin As UInteger,  _
                    ByVal ProgressToRace As UInteger,  _
                    ByVal Notes As String,  _
                    ByVal CrewName1 As String,  _
                    ByVal CrewClub1 As String,  _
                    ByVal CrewName2 As String,  _
                    ByVal CrewClub2 As String,  _
                    ByVal CrewNameWin As String,  _
                    ByVal CrewClubWin As String,  _
                    ByVal WonBy As String) As qryWinnersbyEventRow
            Dim rowqryWinnersbyEventRow As qryWinnersbyEventRow = CType(Me.NewRow,qryWinnersbyEventRow)
            Dim columnValuesArray() As Object = New Object() {EventID, EventNo, EventName, EventIdentifierEL, FinalOrder, CompetitionID, NumberRowers, EventType, Gender, Sculling, CoxedEvent, ARACrewStatus, MinAge, MaxAge, SubCat, SponsorIDEL, DrawString, TrophyIDEL, PageIndex, Lightweight, BoatName, DrawType, FinalTime, SponsorID, SponsorName, SponsorPhoneNo, SponsorLink, SponsorImage, SponsorNote, CompetitionYear, TrophyID, TrophyName, TrophyNote, TrophyImage, CrewCount, RaceListID, RaceNo, RaceType, RaceTime, ReTime, CrewNo1, CrewNo2, CrewNoWin, ProgressToRace, Notes, CrewName1, CrewClub1, CrewName2, CrewClub2, CrewNameWin, CrewClubWin, WonBy}
            rowqryWinnersbyEventRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryWinnersbyEventRow)
            Return rowqryWinnersbyEventRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryWinnersbyEventDataTable = CType(MyBase.Clone,qryWinnersbyEventDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryWinnersbyEventDataTable()
        End Function
        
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
            Me.columnRaceListID = MyBase.Columns("RaceListID")
            Me.columnRaceNo = MyBase.Columns("RaceNo")
            Me.columnRaceType = MyBase.Columns("RaceType")
            Me.columnRaceTime = MyBase.Columns("RaceTime")
            Me.columnReTime = MyBase.Columns("ReTime")
            Me.columnCrewNo1 = MyBase.Columns("CrewNo1")
            Me.columnCrewNo2 = MyBase.Columns("CrewNo2")
            Me.columnCrewNoWin = MyBase.Columns("CrewNoWin")
            Me.columnProgressToRace = MyBase.Columns("ProgressToRace")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnCrewName1 = MyBase.Columns("CrewName1")
            Me.columnCrewClub1 = MyBase.Columns("CrewClub1")
            Me.columnCrewName2 = MyBase.Columns("CrewName2")
            Me.columnCrewClub2 = MyBase.Columns("CrewClub2")
            Me.columnCrewNameWin = MyBase.Columns("CrewNameWin")
            Me.columnCrewClubWin = MyBase.Columns("CrewClubWin")
            Me.columnWonBy = MyBase.Columns("WonBy")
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
            Me.columnFinalTime = New Global.System.Data.DataColumn("FinalTime", GetType(System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnRaceListID = New Global.System.Data.DataColumn("RaceListID", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceListID)
            Me.columnRaceNo = New Global.System.Data.DataColumn("RaceNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceNo)
            Me.columnRaceType = New Global.System.Data.DataColumn("RaceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceType)
            Me.columnRaceTime = New Global.System.Data.DataColumn("RaceTime", GetType(System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRaceTime)
            Me.columnReTime = New Global.System.Data.DataColumn("ReTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReTime)
            Me.columnCrewNo1 = New Global.System.Data.DataColumn("CrewNo1", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNo1)
            Me.columnCrewNo2 = New Global.System.Data.DataColumn("CrewNo2", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNo2)
            Me.columnCrewNoWin = New Global.System.Data.DataColumn("CrewNoWin", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewNoWin)
            Me.columnProgressToRace = New Global.System.Data.DataColumn("ProgressToRace", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgressToRace)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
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
            Me.columnWonBy = New Global.System.Data.DataColumn("WonBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWonBy)
            Me.columnEventID.AllowDBNull = false
            Me.columnEventName.MaxLength = 45
            Me.columnEventIdentifierEL.MaxLength = 15
            Me.columnEventType.MaxLength = 10
            Me.columnGender.MaxLength = 8
            Me.columnARACrewStatus.MaxLength = 20
            Me.columnSubCat.MaxLength = 10
            Me.columnDrawString.MaxLength = 2048
            Me.columnBoatName.MaxLength = 8
            Me.columnFinalTime.AllowDBNull = false
            Me.columnSponsorName.MaxLength = 50
            Me.columnSponsorPhoneNo.MaxLength = 45
            Me.columnSponsorLink.MaxLength = 45
            Me.columnSponsorNote.MaxLength = 255
            Me.columnTrophyName.MaxLength = 255
            Me.columnTrophyNote.MaxLength = 1024
            Me.columnRaceListID.AllowDBNull = false
            Me.columnRaceType.MaxLength = 15
            Me.columnReTime.MaxLength = 10
            Me.columnNotes.MaxLength = 255
            Me.columnCrewName1.MaxLength = 255
            Me.columnCrewClub1.MaxLength = 45
            Me.columnCrewName2.MaxLength = 45
            Me.columnCrewClub2.MaxLength = 45
            Me.columnCrewNameWin.MaxLength = 45
            Me.columnCrewClubWin.MaxLength = 45
            Me.columnWonBy.MaxLength = 45
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewqryWinnersbyEventRow() As qryWinnersbyEventRow
            Return CType(Me.NewRow,qryWinnersbyEventRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryWinnersbyEventRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryWinnersbyEventRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qryWinnersbyEventRowChanged(Me, New qryWinnersbyEventRowChangeEvent(CType(e.Row,qryWinnersbyEventRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qryWinnersbyEventRowChanging(Me, New qryWinnersbyEventRowChangeEvent(CType(e.Row,qryWinnersbyEventRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qryWinnersbyEventRowDeleted(Me, New qryWinnersbyEventRowChangeEvent(CType(e.Row,qryWinnersbyEventRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qryWinnersbyEventRowDeleting(Me, New qryWinnersbyEventRowChangeEvent(CType(e.Row,qryWinnersbyEventRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveqryWinnersbyEventRow(ByVal row As qryWinnersbyEventRow)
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
            attribute2.FixedValue = "qryWinnersbyEventDataTable"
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
    Partial Public Class qryCrewSummaryDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryCrewSummaryRow)
        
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
            Me.TableName = "qryCrewSummary"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryCrewSummaryRowChanging As qryCrewSummaryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryCrewSummaryRowChanged As qryCrewSummaryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryCrewSummaryRowDeleting As qryCrewSummaryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryCrewSummaryRowDeleted As qryCrewSummaryRowChangeEventHandler
        
    End Class
    
End Class
