Option Strict Off
Option Explicit On

Partial Public Class TEMSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryCrewDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryCrewDetailsRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryCrewDetailsRowDeleting As qryCrewDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event qryCrewDetailsRowDeleted As qryCrewDetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddqryCrewDetailsRow(ByVal row As qryCrewDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddqryCrewDetailsRow(ByVal crewrnd As Integer, ByVal ARACrewIDCL As UInteger, ByVal ARACrewName As String, ByVal CompetitionID As UInteger, ByVal EventIdentifier As String, ByVal OriginalEventIdentifier As String, ByVal SubmittingClub As String, ByVal DateSubmitted As Date, ByVal Paid As ULong, ByVal PaidDate As Date, ByVal Withdrawn As ULong, ByVal Scratched As ULong, ByVal OARAAccepted As ULong, ByVal Refunded As ULong, ByVal Rejected As ULong, ByVal Composite As ULong, ByVal CrewNotes As String, ByVal Registered As ULong, ByVal CrewStr As String, ByVal CrewCost As Double, ByVal SAID As Integer, ByVal EMID As Integer, ByVal CrewNo As Integer, ByVal SAName As String, ByVal SAMobile As String, ByVal SAEmail As String, ByVal SAHome As String, ByVal SAWork As String, ByVal ClubIndexSAC As String, ByVal EMName As String, ByVal EMMobile As String, ByVal EMEmail As String, ByVal EMHome As String, ByVal EMWork As String, ByVal ClubIndexEMC As String) As qryCrewDetailsRow
            Dim rowqryCrewDetailsRow As qryCrewDetailsRow = CType(Me.NewRow,qryCrewDetailsRow)
            Dim columnValuesArray() As Object = New Object() {crewrnd, Nothing, ARACrewIDCL, ARACrewName, CompetitionID, EventIdentifier, OriginalEventIdentifier, SubmittingClub, DateSubmitted, Paid, PaidDate, Withdrawn, Scratched, OARAAccepted, Refunded, Rejected, Composite, CrewNotes, Registered, CrewStr, CrewCost, SAID, EMID, CrewNo, SAName, SAMobile, SAEmail, SAHome, SAWork, ClubIndexSAC, EMName, EMMobile, EMEmail, EMHome, EMWork, ClubIndexEMC}
            rowqryCrewDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryCrewDetailsRow)
            Return rowqryCrewDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCrewListID(ByVal CrewListID As Integer) As qryCrewDetailsRow
            Return CType(Me.Rows.Find(New Object() {CrewListID}),qryCrewDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryCrewDetailsDataTable = CType(MyBase.Clone,qryCrewDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryCrewDetailsDataTable()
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columncrewrnd = New Global.System.Data.DataColumn("crewrnd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncrewrnd)
            Me.columnCrewListID = New Global.System.Data.DataColumn("CrewListID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrewListID)
            Me.columnARACrewIDCL = New Global.System.Data.DataColumn("ARACrewIDCL", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCrewListID}, true))
            Me.columnCrewListID.AutoIncrement = true
            Me.columnCrewListID.AutoIncrementSeed = -1
            Me.columnCrewListID.AutoIncrementStep = -1
            Me.columnCrewListID.AllowDBNull = false
            Me.columnCrewListID.Unique = true
            Me.columnARACrewName.MaxLength = 45
            Me.columnEventIdentifier.MaxLength = 15
            Me.columnOriginalEventIdentifier.MaxLength = 15
            Me.columnSubmittingClub.MaxLength = 45
            Me.columnCrewNotes.MaxLength = 255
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewqryCrewDetailsRow() As qryCrewDetailsRow
            Return CType(Me.NewRow,qryCrewDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryCrewDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryCrewDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qryCrewDetailsRowChanged(Me, New qryCrewDetailsRowChangeEvent(CType(e.Row,qryCrewDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qryCrewDetailsRowChanging(Me, New qryCrewDetailsRowChangeEvent(CType(e.Row,qryCrewDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qryCrewDetailsRowDeleted(Me, New qryCrewDetailsRowChangeEvent(CType(e.Row,qryCrewDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qryCrewDetailsRowDeleting(Me, New qryCrewDetailsRowChangeEvent(CType(e.Row,qryCrewDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveqryCrewDetailsRow(ByVal row As qryCrewDetailsRow)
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
            attribute2.FixedValue = "qryCrewDetailsDataTable"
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
    Partial Public Class qryCompetitorDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of qryCompetitorDetailsRow)
        
        Private columnCrewID As Global.System.Data.DataColumn
        
        Private columnOrigBowNo As Global.System.Data.DataColumn
        
        Private columnBowNo As Global.System.Data.DataColumn
        
        Private columnMembershipNoS As Global.System.Data.DataColumn
        
        Private columnARACrewIDS As Global.System.Data.DataColumn
        
        Private columnExpiryYear As Global.System.Data.DataColumn
        
        Private columnExpiryMonth As Global.System.Data.DataColumn
        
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
            Me.TableName = "qryCompetitorDetails"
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
        Public ReadOnly Property CrewIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrewID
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
        Public ReadOnly Property BowNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBowNo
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
        Public ReadOnly Property ARACrewIDSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARACrewIDS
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
        Public ReadOnly Property ExpiryMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpiryMonth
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
        Public ReadOnly Property MemberDOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberDOB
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
        Public ReadOnly Property RowingPointsNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowingPointsNo
            End Get
        End Property
        
    End Class
    
End Class
