Option Strict Off
Option Explicit On

Partial Public Class TEMSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryImportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BoatName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.BoatNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoatName' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.BoatNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AllowQualify() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.AllowQualifyColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowQualify' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.AllowQualifyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EventIdentifier() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.EventIdentifierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EventIdentifier' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.EventIdentifierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubmittingClub() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.SubmittingClubColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubmittingClub' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.SubmittingClubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubmittingClubIndex() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.SubmittingClubIndexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubmittingClubIndex' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.SubmittingClubIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARACrewID() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.ARACrewIDColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARACrewID' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.ARACrewIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ARACrewName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.ARACrewNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ARACrewName' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.ARACrewNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewPriority() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.CrewPriorityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewPriority' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.CrewPriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BowNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.BowNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BowNo' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.BowNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Surname() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.SurnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Surname' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.SurnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FirstNames() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.FirstNamesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstNames' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.FirstNamesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DofB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.DofBColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DofB' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.DofBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Weight() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.WeightColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowingPoints() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.RowingPointsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowingPoints' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.RowingPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScullingPoints() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.ScullingPointsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScullingPoints' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.ScullingPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cox() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.CoxColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cox' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.CoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MembershipNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.MembershipNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MembershipNo' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.MembershipNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MembersClub() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.MembersClubColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MembersClub' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.MembersClubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MembersClubIndex() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.MembersClubIndexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MembersClubIndex' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.MembersClubIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DateSubmitted() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.DateSubmittedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateSubmitted' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.DateSubmittedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paid() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.PaidColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.PaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PaidDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.PaidDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaidDate' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.PaidDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Withdrawn() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.WithdrawnColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Withdrawn' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.WithdrawnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scratched() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.ScratchedColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scratched' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.ScratchedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OARAAccepted() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.OARAAcceptedColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OARAAccepted' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.OARAAcceptedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Refunded() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.RefundedColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Refunded' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.RefundedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rejected() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.RejectedColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rejected' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.RejectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmergencyContact() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.EmergencyContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmergencyContact' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.EmergencyContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmergencyContactMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.EmergencyContactMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmergencyContactMobile' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.EmergencyContactMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EmergencyContactEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.EmergencyContactEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmergencyContactEmail' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.EmergencyContactEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubmittingOARAAdministrator() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.SubmittingOARAAdministratorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubmittingOARAAdministrator' in table 'qryImport' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.SubmittingOARAAdministratorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubmittingOARAAdministratorHomePhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.SubmittingOARAAdministratorHomePhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubmittingOARAAdministratorHomePhone' in table 'qryImport' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.SubmittingOARAAdministratorHomePhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubmittingOARAAdministratorWorkPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.SubmittingOARAAdministratorWorkPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubmittingOARAAdministratorWorkPhone' in table 'qryImport' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.SubmittingOARAAdministratorWorkPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubmittingOARAAdministratorMobilePhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.SubmittingOARAAdministratorMobilePhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubmittingOARAAdministratorMobilePhone' in table 'qryImport' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.SubmittingOARAAdministratorMobilePhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SubmittingOARAAdministratorEmail() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.SubmittingOARAAdministratorEmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubmittingOARAAdministratorEmail' in table 'qryImport' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.SubmittingOARAAdministratorEmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Coach() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.CoachColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coach' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.CoachColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BoatingPermissionClub() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.BoatingPermissionClubColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoatingPermissionClub' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.BoatingPermissionClubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BoatingPermissionClubIndex() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.BoatingPermissionClubIndexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoatingPermissionClubIndex' in table 'qryImport' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.BoatingPermissionClubIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Composite() As ULong
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.CompositeColumn),ULong)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Composite' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.CompositeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CrewNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.CrewNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrewNotes' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.CrewNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RowingPointsNo() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.RowingPointsNoColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowingPointsNo' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.RowingPointsNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScullingPointsNo() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.ScullingPointsNoColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScullingPointsNo' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.ScullingPointsNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MembershipNoPre() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryImport.MembershipNoPreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MembershipNoPre' in table 'qryImport' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryImport.MembershipNoPreColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
