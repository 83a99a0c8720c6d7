Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PregnantInterviewRiskRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InterviewPregnantRow() As InterviewPregnantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_PregnantInterviewRisk_PregnantInterview")),InterviewPregnantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_PregnantInterviewRisk_PregnantInterview"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRiskCdNull() As Boolean
            Return Me.IsNull(Me.tablePregnantInterviewRisk.RiskCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRiskCdNull()
            Me(Me.tablePregnantInterviewRisk.RiskCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRiskListNull() As Boolean
            Return Me.IsNull(Me.tablePregnantInterviewRisk.RiskListColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRiskListNull()
            Me(Me.tablePregnantInterviewRisk.RiskListColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PPBFInterviewRiskRow
        Inherits Global.System.Data.DataRow
        
        Private tablePPBFInterviewRisk As PPBFInterviewRiskDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePPBFInterviewRisk = CType(Me.Table,PPBFInterviewRiskDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tablePPBFInterviewRisk.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablePPBFInterviewRisk.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IPPBF_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tablePPBFInterviewRisk.IPPBF_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablePPBFInterviewRisk.IPPBF_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRC_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tablePPBFInterviewRisk.PRC_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablePPBFInterviewRisk.PRC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RiskCd() As String
            Get
                Try 
                    Return CType(Me(Me.tablePPBFInterviewRisk.RiskCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiskCd' in table 'PPBFInterviewRisk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePPBFInterviewRisk.RiskCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RiskList() As String
            Get
                Try 
                    Return CType(Me(Me.tablePPBFInterviewRisk.RiskListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiskList' in table 'PPBFInterviewRisk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePPBFInterviewRisk.RiskListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tablePPBFInterviewRisk.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablePPBFInterviewRisk.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tablePPBFInterviewRisk.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tablePPBFInterviewRisk.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tablePPBFInterviewRisk.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tablePPBFInterviewRisk.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tablePPBFInterviewRisk.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tablePPBFInterviewRisk.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InterviewPPBFRow() As InterviewPPBFRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_PPBFInterviewRisk_PPBFInterview")),InterviewPPBFRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_PPBFInterviewRisk_PPBFInterview"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRiskCdNull() As Boolean
            Return Me.IsNull(Me.tablePPBFInterviewRisk.RiskCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRiskCdNull()
            Me(Me.tablePPBFInterviewRisk.RiskCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRiskListNull() As Boolean
            Return Me.IsNull(Me.tablePPBFInterviewRisk.RiskListColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRiskListNull()
            Me(Me.tablePPBFInterviewRisk.RiskListColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ChildInterviewRiskRow
        Inherits Global.System.Data.DataRow
        
        Private tableChildInterviewRisk As ChildInterviewRiskDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableChildInterviewRisk = CType(Me.Table,ChildInterviewRiskDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableChildInterviewRisk.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableChildInterviewRisk.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IC_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableChildInterviewRisk.IC_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableChildInterviewRisk.IC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRC_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableChildInterviewRisk.PRC_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableChildInterviewRisk.PRC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RiskCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableChildInterviewRisk.RiskCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiskCd' in table 'ChildInterviewRisk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChildInterviewRisk.RiskCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RiskList() As String
            Get
                Try 
                    Return CType(Me(Me.tableChildInterviewRisk.RiskListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiskList' in table 'ChildInterviewRisk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChildInterviewRisk.RiskListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableChildInterviewRisk.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableChildInterviewRisk.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableChildInterviewRisk.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableChildInterviewRisk.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableChildInterviewRisk.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableChildInterviewRisk.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableChildInterviewRisk.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableChildInterviewRisk.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InterviewChildRow() As InterviewChildRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_ChildInterviewRisk_ChildInterview")),InterviewChildRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_ChildInterviewRisk_ChildInterview"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRiskCdNull() As Boolean
            Return Me.IsNull(Me.tableChildInterviewRisk.RiskCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRiskCdNull()
            Me(Me.tableChildInterviewRisk.RiskCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRiskListNull() As Boolean
            Return Me.IsNull(Me.tableChildInterviewRisk.RiskListColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRiskListNull()
            Me(Me.tableChildInterviewRisk.RiskListColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class InfantInterviewRiskRow
        Inherits Global.System.Data.DataRow
        
        Private tableInfantInterviewRisk As InfantInterviewRiskDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInfantInterviewRisk = CType(Me.Table,InfantInterviewRiskDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableInfantInterviewRisk.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableInfantInterviewRisk.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property II_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableInfantInterviewRisk.II_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableInfantInterviewRisk.II_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRC_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableInfantInterviewRisk.PRC_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableInfantInterviewRisk.PRC_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RiskCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableInfantInterviewRisk.RiskCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiskCd' in table 'InfantInterviewRisk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfantInterviewRisk.RiskCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RiskList() As String
            Get
                Try 
                    Return CType(Me(Me.tableInfantInterviewRisk.RiskListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiskList' in table 'InfantInterviewRisk' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfantInterviewRisk.RiskListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableInfantInterviewRisk.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableInfantInterviewRisk.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableInfantInterviewRisk.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableInfantInterviewRisk.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableInfantInterviewRisk.ModifyStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableInfantInterviewRisk.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableInfantInterviewRisk.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableInfantInterviewRisk.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InterviewInfantRow() As InterviewInfantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_InfantInterviewRisk_InfantInterview")),InterviewInfantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_InfantInterviewRisk_InfantInterview"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRiskCdNull() As Boolean
            Return Me.IsNull(Me.tableInfantInterviewRisk.RiskCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRiskCdNull()
            Me(Me.tableInfantInterviewRisk.RiskCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRiskListNull() As Boolean
            Return Me.IsNull(Me.tableInfantInterviewRisk.RiskListColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRiskListNull()
            Me(Me.tableInfantInterviewRisk.RiskListColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ReturnedFormulaRow
        Inherits Global.System.Data.DataRow
        
        Private tableReturnedFormula As ReturnedFormulaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReturnedFormula = CType(Me.Table,ReturnedFormulaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableReturnedFormula.IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableReturnedFormula.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableReturnedFormula.Part_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableReturnedFormula.Part_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PCon_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableReturnedFormula.PCon_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableReturnedFormula.PCon_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantity() As Short
            Get
                Return CType(Me(Me.tableReturnedFormula.QuantityColumn),Short)
            End Get
            Set
                Me(Me.tableReturnedFormula.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stfp_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableReturnedFormula.Stfp_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableReturnedFormula.Stfp_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableReturnedFormula.InsertStfpIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableReturnedFormula.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableReturnedFormula.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableReturnedFormula.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReturnDt() As Global.System.DateTimeOffset
            Get
                Return CType(Me(Me.tableReturnedFormula.ReturnDtColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableReturnedFormula.ReturnDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FirstUseDt() As Global.System.DateTimeOffset
            Get
                Return CType(Me(Me.tableReturnedFormula.FirstUseDtColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableReturnedFormula.FirstUseDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastUseDt() As Global.System.DateTimeOffset
            Get
                Return CType(Me(Me.tableReturnedFormula.LastUseDtColumn),Global.System.DateTimeOffset)
            End Get
            Set
                Me(Me.tableReturnedFormula.LastUseDtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
