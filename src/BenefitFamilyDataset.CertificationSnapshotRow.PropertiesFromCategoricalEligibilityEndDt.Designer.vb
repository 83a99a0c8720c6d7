Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CertificationSnapshotRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CategoricalEligibilityEndDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.CategoricalEligibilityEndDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CategoricalEligibilityEndDt' in table 'CertificationSnapshot'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.CategoricalEligibilityEndDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CertificationEndDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.CertificationEndDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CertificationEndDt' in table 'CertificationSnapshot' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.CertificationEndDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CertStfpID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.CertStfpIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CertStfpID' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.CertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CertificationStartDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.CertificationStartDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CertificationStartDt' in table 'CertificationSnapshot' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.CertificationStartDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CertTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.CertTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CertTypeCd' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.CertTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CertificationCategoryCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.CertificationCategoryCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CertificationCategoryCd' in table 'CertificationSnapshot' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.CertificationCategoryCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CountyNm() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.CountyNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountyNm' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.CountyNmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FAddEffectiveDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.FAddEffectiveDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAddEffectiveDt' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.FAddEffectiveDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StreetAddrLine1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.StreetAddrLine1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StreetAddrLine1' in table 'CertificationSnapshot' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.StreetAddrLine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ZipCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.ZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipCode' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.ZipCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FFMemberID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.FFMemberIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FFMemberID' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.FFMemberIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstName' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastName' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PGFirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.PGFirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PGFirstName' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.PGFirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PGLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.PGLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PGLastName' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.PGLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncomeFamilyDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.IncomeFamilyDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncomeFamilyDesc' in table 'CertificationSnapshot' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.IncomeFamilyDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalYearlyIncomeAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.TotalYearlyIncomeAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalYearlyIncomeAmt' in table 'CertificationSnapshot' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.TotalYearlyIncomeAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HouseholdSizeNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.HouseholdSizeNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HouseholdSizeNr' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.HouseholdSizeNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProofOfAddressCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.ProofOfAddressCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProofOfAddressCd' in table 'CertificationSnapshot' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.ProofOfAddressCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncDetailRecordedDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.IncDetailRecordedDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncDetailRecordedDt' in table 'CertificationSnapshot' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.IncDetailRecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProofOfIncCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.ProofOfIncCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProofOfIncCd' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.ProofOfIncCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncStfpID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.IncStfpIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncStfpID' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.IncStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApplyIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.ApplyInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplyIn' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.ApplyInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegisterIn() As Boolean
            Get
                Return CType(Me(Me.tableCertificationSnapshot.RegisterInColumn),Boolean)
            End Get
            Set
                Me(Me.tableCertificationSnapshot.RegisterInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MVRecordedDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.MVRecordedDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MVRecordedDt' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.MVRecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIIssuanceCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.FIIssuanceCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIIssuanceCd' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.FIIssuanceCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HispanicIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.HispanicInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HispanicIn' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.HispanicInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SexCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.SexCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SexCd' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.SexCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FoodStampIn() As Boolean
            Get
                Return CType(Me(Me.tableCertificationSnapshot.FoodStampInColumn),Boolean)
            End Get
            Set
                Me(Me.tableCertificationSnapshot.FoodStampInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MedicalAssistanceIn() As Boolean
            Get
                Return CType(Me(Me.tableCertificationSnapshot.MedicalAssistanceInColumn),Boolean)
            End Get
            Set
                Me(Me.tableCertificationSnapshot.MedicalAssistanceInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MedicalAssistanceID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.MedicalAssistanceIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicalAssistanceID' in table 'CertificationSnapshot' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.MedicalAssistanceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EligStfpID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.EligStfpIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EligStfpID' in table 'CertificationSnapshot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.EligStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantTypeCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableCertificationSnapshot.ParticipantTypeCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParticipantTypeCd' in table 'CertificationSnapshot' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCertificationSnapshot.ParticipantTypeCdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
