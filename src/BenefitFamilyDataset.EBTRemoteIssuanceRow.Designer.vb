Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EBTRemoteIssuanceRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Vend_ID() As Global.System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableEBTRemoteIssuance.Vend_IDColumn)
                    If (value Is Nothing) Then
                        Return New Global.System.Guid()
                    Else
                        Return CType(value,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vend_ID' in table 'EBTRemoteIssuance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTRemoteIssuance.Vend_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatusCd() As String
            Get
                Return CType(Me(Me.tableEBTRemoteIssuance.StatusCdColumn),String)
            End Get
            Set
                Me(Me.tableEBTRemoteIssuance.StatusCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AvailFileNm() As String
            Get
                Try 
                    Return CType(Me(Me.tableEBTRemoteIssuance.AvailFileNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvailFileNm' in table 'EBTRemoteIssuance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTRemoteIssuance.AvailFileNmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LoadFileNm() As String
            Get
                Try 
                    Return CType(Me(Me.tableEBTRemoteIssuance.LoadFileNmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoadFileNm' in table 'EBTRemoteIssuance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTRemoteIssuance.LoadFileNmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTIssueTypeCd() As String
            Get
                Return CType(Me(Me.tableEBTRemoteIssuance.EBTIssueTypeCdColumn),String)
            End Get
            Set
                Me(Me.tableEBTRemoteIssuance.EBTIssueTypeCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProrationOverrideCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableEBTRemoteIssuance.ProrationOverrideCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProrationOverrideCd' in table 'EBTRemoteIssuance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTRemoteIssuance.ProrationOverrideCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableEBTRemoteIssuance.InsertStfpIDColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableEBTRemoteIssuance.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableEBTRemoteIssuance.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableEBTRemoteIssuance.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssueDt() As Global.System.DateTimeOffset
            Get
                Dim value As Object = Me(Me.tableEBTRemoteIssuance.IssueDtColumn)
                If (value Is Nothing) Then
                    Return New Global.System.DateTimeOffset()
                Else
                    Return CType(value,Global.System.DateTimeOffset)
                End If
            End Get
            Set
                Me(Me.tableEBTRemoteIssuance.IssueDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SentAvailableDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Dim value As Object = Me(Me.tableEBTRemoteIssuance.SentAvailableDtColumn)
                    If (value Is Nothing) Then
                        Return New Global.System.DateTimeOffset()
                    Else
                        Return CType(value,Global.System.DateTimeOffset)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SentAvailableDt' in table 'EBTRemoteIssuance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTRemoteIssuance.SentAvailableDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CancelDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Dim value As Object = Me(Me.tableEBTRemoteIssuance.CancelDtColumn)
                    If (value Is Nothing) Then
                        Return New Global.System.DateTimeOffset()
                    Else
                        Return CType(value,Global.System.DateTimeOffset)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CancelDt' in table 'EBTRemoteIssuance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTRemoteIssuance.CancelDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProrationReissueOverrideCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableEBTRemoteIssuance.ProrationReissueOverrideCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProrationReissueOverrideCd' in table 'EBTRemoteIssuance' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTRemoteIssuance.ProrationReissueOverrideCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RemoteRefNr() As Integer
            Get
                Return CType(Me(Me.tableEBTRemoteIssuance.RemoteRefNrColumn),Integer)
            End Get
            Set
                Me(Me.tableEBTRemoteIssuance.RemoteRefNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EBTCardRow() As EBTCardRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_EBTRemoteIssuance_EBTCard")),EBTCardRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_EBTRemoteIssuance_EBTCard"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVend_IDNull() As Boolean
            Return Me.IsNull(Me.tableEBTRemoteIssuance.Vend_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVend_IDNull()
            Me(Me.tableEBTRemoteIssuance.Vend_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAvailFileNmNull() As Boolean
            Return Me.IsNull(Me.tableEBTRemoteIssuance.AvailFileNmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAvailFileNmNull()
            Me(Me.tableEBTRemoteIssuance.AvailFileNmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLoadFileNmNull() As Boolean
            Return Me.IsNull(Me.tableEBTRemoteIssuance.LoadFileNmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLoadFileNmNull()
            Me(Me.tableEBTRemoteIssuance.LoadFileNmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProrationOverrideCdNull() As Boolean
            Return Me.IsNull(Me.tableEBTRemoteIssuance.ProrationOverrideCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProrationOverrideCdNull()
            Me(Me.tableEBTRemoteIssuance.ProrationOverrideCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSentAvailableDtNull() As Boolean
            Return Me.IsNull(Me.tableEBTRemoteIssuance.SentAvailableDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSentAvailableDtNull()
            Me(Me.tableEBTRemoteIssuance.SentAvailableDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCancelDtNull() As Boolean
            Return Me.IsNull(Me.tableEBTRemoteIssuance.CancelDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCancelDtNull()
            Me(Me.tableEBTRemoteIssuance.CancelDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsProrationReissueOverrideCdNull() As Boolean
            Return Me.IsNull(Me.tableEBTRemoteIssuance.ProrationReissueOverrideCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetProrationReissueOverrideCdNull()
            Me(Me.tableEBTRemoteIssuance.ProrationReissueOverrideCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetEBTRemoteIssuedFoodRows() As EBTRemoteIssuedFoodRow()
            If (Me.Table.ChildRelations("FK_EBTRemoteIssuedFood_EBTRemoteIssuance") Is Nothing) Then
                Return New EBTRemoteIssuedFoodRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_EBTRemoteIssuedFood_EBTRemoteIssuance")),EBTRemoteIssuedFoodRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class EUIssuanceRemovedRow
        Inherits Global.System.Data.DataRow
        
        Private tableEUIssuanceRemoved As EUIssuanceRemovedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEUIssuanceRemoved = CType(Me.Table,EUIssuanceRemovedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableEUIssuanceRemoved.IDColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableEUIssuanceRemoved.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncF_ID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableEUIssuanceRemoved.IncF_IDColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableEUIssuanceRemoved.IncF_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SFI_ID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableEUIssuanceRemoved.SFI_IDColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableEUIssuanceRemoved.SFI_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Part_ID() As Global.System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableEUIssuanceRemoved.Part_IDColumn)
                    If (value Is Nothing) Then
                        Return New Global.System.Guid()
                    Else
                        Return CType(value,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Part_ID' in table 'EUIssuanceRemoved' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEUIssuanceRemoved.Part_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRx_ID() As Global.System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableEUIssuanceRemoved.PRx_IDColumn)
                    If (value Is Nothing) Then
                        Return New Global.System.Guid()
                    Else
                        Return CType(value,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRx_ID' in table 'EUIssuanceRemoved' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEUIssuanceRemoved.PRx_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreateDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Dim value As Object = Me(Me.tableEUIssuanceRemoved.CreateDtColumn)
                    If (value Is Nothing) Then
                        Return New Global.System.DateTimeOffset()
                    Else
                        Return CType(value,Global.System.DateTimeOffset)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreateDt' in table 'EUIssuanceRemoved' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEUIssuanceRemoved.CreateDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FirstUseDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Dim value As Object = Me(Me.tableEUIssuanceRemoved.FirstUseDtColumn)
                    If (value Is Nothing) Then
                        Return New Global.System.DateTimeOffset()
                    Else
                        Return CType(value,Global.System.DateTimeOffset)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstUseDt' in table 'EUIssuanceRemoved' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEUIssuanceRemoved.FirstUseDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastUseDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Dim value As Object = Me(Me.tableEUIssuanceRemoved.LastUseDtColumn)
                    If (value Is Nothing) Then
                        Return New Global.System.DateTimeOffset()
                    Else
                        Return CType(value,Global.System.DateTimeOffset)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUseDt' in table 'EUIssuanceRemoved' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEUIssuanceRemoved.LastUseDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableEUIssuanceRemoved.InsertStfpIDColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableEUIssuanceRemoved.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableEUIssuanceRemoved.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableEUIssuanceRemoved.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncomeFamilyRow() As IncomeFamilyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_EUIssuanceRemoved_IncomeFamily")),IncomeFamilyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_EUIssuanceRemoved_IncomeFamily"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRXRow() As ParticipantRXRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_EUIssuanceRemoved_ParticipantRx")),ParticipantRXRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_EUIssuanceRemoved_ParticipantRx"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantRow() As ParticipantRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("EUIssuanceRemoved_Participant")),ParticipantRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("EUIssuanceRemoved_Participant"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StateFIRow() As StateFIRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_EUIssuanceRemoved_StateFI")),StateFIRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_EUIssuanceRemoved_StateFI"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPart_IDNull() As Boolean
            Return Me.IsNull(Me.tableEUIssuanceRemoved.Part_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPart_IDNull()
            Me(Me.tableEUIssuanceRemoved.Part_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRx_IDNull() As Boolean
            Return Me.IsNull(Me.tableEUIssuanceRemoved.PRx_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRx_IDNull()
            Me(Me.tableEUIssuanceRemoved.PRx_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreateDtNull() As Boolean
            Return Me.IsNull(Me.tableEUIssuanceRemoved.CreateDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreateDtNull()
            Me(Me.tableEUIssuanceRemoved.CreateDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFirstUseDtNull() As Boolean
            Return Me.IsNull(Me.tableEUIssuanceRemoved.FirstUseDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFirstUseDtNull()
            Me(Me.tableEUIssuanceRemoved.FirstUseDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLastUseDtNull() As Boolean
            Return Me.IsNull(Me.tableEUIssuanceRemoved.LastUseDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLastUseDtNull()
            Me(Me.tableEUIssuanceRemoved.LastUseDtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SignatureImageRow
        Inherits Global.System.Data.DataRow
        
        Private tableSignatureImage As SignatureImageDataTable
        
    End Class
    
End Class
