Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ParticipantScannedDocumentRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileExtension() As String
            Get
                Try 
                    Return CType(Me(Me.tableParticipantScannedDocument.FileExtensionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileExtension' in table 'ParticipantScannedDocument' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantScannedDocument.FileExtensionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_Id() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableParticipantScannedDocument.Part_IdColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Part_Id' in table 'ParticipantScannedDocument' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantScannedDocument.Part_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Vend_ID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableParticipantScannedDocument.Vend_IDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vend_ID' in table 'ParticipantScannedDocument' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantScannedDocument.Vend_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocumentImage() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableParticipantScannedDocument.DocumentImageColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentImage' in table 'ParticipantScannedDocument' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableParticipantScannedDocument.DocumentImageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRow() As ParticipantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ScannedDocument_Partcipant")),ParticipantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ScannedDocument_Partcipant"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BenefitFamilyRow() As BenefitFamilyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ScannedDocument_BenefitFam1")),BenefitFamilyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ScannedDocument_BenefitFam1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFam_IDNull() As Boolean
            Return Me.IsNull(Me.tableParticipantScannedDocument.BFam_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFam_IDNull()
            Me(Me.tableParticipantScannedDocument.BFam_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFileExtensionNull() As Boolean
            Return Me.IsNull(Me.tableParticipantScannedDocument.FileExtensionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFileExtensionNull()
            Me(Me.tableParticipantScannedDocument.FileExtensionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPart_IdNull() As Boolean
            Return Me.IsNull(Me.tableParticipantScannedDocument.Part_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPart_IdNull()
            Me(Me.tableParticipantScannedDocument.Part_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVend_IDNull() As Boolean
            Return Me.IsNull(Me.tableParticipantScannedDocument.Vend_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVend_IDNull()
            Me(Me.tableParticipantScannedDocument.Vend_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDocumentImageNull() As Boolean
            Return Me.IsNull(Me.tableParticipantScannedDocument.DocumentImageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDocumentImageNull()
            Me(Me.tableParticipantScannedDocument.DocumentImageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class EBTUndistributedFoodRow
        Inherits Global.System.Data.DataRow
        
        Private tableEBTUndistributedFood As EBTUndistributedFoodDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEBTUndistributedFood = CType(Me.Table,EBTUndistributedFoodDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableEBTUndistributedFood.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEBTUndistributedFood.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncF_ID() As System.Guid
            Get
                Return CType(Me(Me.tableEBTUndistributedFood.IncF_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEBTUndistributedFood.IncF_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PCon_ID() As System.Guid
            Get
                Return CType(Me(Me.tableEBTUndistributedFood.PCon_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEBTUndistributedFood.PCon_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantity() As Decimal
            Get
                Return CType(Me(Me.tableEBTUndistributedFood.QuantityColumn),Decimal)
            End Get
            Set
                Me(Me.tableEBTUndistributedFood.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FirstUseDt() As Global.System.DateTimeOffset
            Get
                Return CType(Me(Me.tableEBTUndistributedFood.FirstUseDtColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableEBTUndistributedFood.FirstUseDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableEBTUndistributedFood.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableEBTUndistributedFood.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableEBTUndistributedFood.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEBTUndistributedFood.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableEBTUndistributedFood.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableEBTUndistributedFood.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableEBTUndistributedFood.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableEBTUndistributedFood.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReturnedQty() As Decimal
            Get
                Return CType(Me(Me.tableEBTUndistributedFood.ReturnedQtyColumn),Decimal)
            End Get
            Set
                Me(Me.tableEBTUndistributedFood.ReturnedQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncomeFamilyRow() As IncomeFamilyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_IncomeFamily_EBTUndistributedFood")),IncomeFamilyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_IncomeFamily_EBTUndistributedFood"))
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BreastfeedingRow
        Inherits Global.System.Data.DataRow
        
        Private tableBreastfeeding As BreastfeedingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBreastfeeding = CType(Me.Table,BreastfeedingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As System.Guid
            Get
                Return CType(Me(Me.tableBreastfeeding.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableBreastfeeding.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_ID() As System.Guid
            Get
                Return CType(Me(Me.tableBreastfeeding.Part_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableBreastfeeding.Part_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecordedDt() As Global.System.DateTimeOffset
            Get
                Return CType(Me(Me.tableBreastfeeding.RecordedDtColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableBreastfeeding.RecordedDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FromBF() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBreastfeeding.FromBFColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FromBF' in table 'Breastfeeding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreastfeeding.FromBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BreastMilkOtherCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableBreastfeeding.BreastMilkOtherCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BreastMilkOtherCd' in table 'Breastfeeding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreastfeeding.BreastMilkOtherCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BreastMilkOtherIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBreastfeeding.BreastMilkOtherInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BreastMilkOtherIn' in table 'Breastfeeding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreastfeeding.BreastMilkOtherInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FormulaAmountCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableBreastfeeding.FormulaAmountCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormulaAmountCd' in table 'Breastfeeding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreastfeeding.FormulaAmountCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherIntroducedWeekNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBreastfeeding.OtherIntroducedWeekNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherIntroducedWeekNr' in table 'Breastfeeding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreastfeeding.OtherIntroducedWeekNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherFoodIntroducedWeekNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBreastfeeding.OtherFoodIntroducedWeekNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherFoodIntroducedWeekNr' in table 'Breastfeeding' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreastfeeding.OtherFoodIntroducedWeekNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherIntroducedRegWeekNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBreastfeeding.OtherIntroducedRegWeekNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherIntroducedRegWeekNr' in table 'Breastfeeding' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreastfeeding.OtherIntroducedRegWeekNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FormulaIntroducedWeekNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBreastfeeding.FormulaIntroducedWeekNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormulaIntroducedWeekNr' in table 'Breastfeeding' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableBreastfeeding.FormulaIntroducedWeekNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FormulaIntroducedRegWeekNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBreastfeeding.FormulaIntroducedRegWeekNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormulaIntroducedRegWeekNr' in table 'Breastfeeding' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreastfeeding.FormulaIntroducedRegWeekNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFTermRsnCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableBreastfeeding.BFTermRsnCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFTermRsnCd' in table 'Breastfeeding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreastfeeding.BFTermRsnCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFActionCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableBreastfeeding.BFActionCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFActionCd' in table 'Breastfeeding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreastfeeding.BFActionCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableBreastfeeding.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableBreastfeeding.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableBreastfeeding.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableBreastfeeding.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Return CType(Me(Me.tableBreastfeeding.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableBreastfeeding.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableBreastfeeding.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableBreastfeeding.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFTermWeekNr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBreastfeeding.BFTermWeekNrColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFTermWeekNr' in table 'Breastfeeding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBreastfeeding.BFTermWeekNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRow() As ParticipantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Participant_Breastfeeding")),ParticipantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Participant_Breastfeeding"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFromBFNull() As Boolean
            Return Me.IsNull(Me.tableBreastfeeding.FromBFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFromBFNull()
            Me(Me.tableBreastfeeding.FromBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBreastMilkOtherCdNull() As Boolean
            Return Me.IsNull(Me.tableBreastfeeding.BreastMilkOtherCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBreastMilkOtherCdNull()
            Me(Me.tableBreastfeeding.BreastMilkOtherCdColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
