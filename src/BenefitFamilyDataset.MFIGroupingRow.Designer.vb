Option Strict Off
Option Explicit On

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ParticipantResponseRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParticipantResponse = CType(Me.Table,ParticipantResponseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Dim propertyValue As Object
                propertyValue = CType(Me(Me.tableParticipantResponse.IDColumn),Object)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantResponse.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PSur_ID() As Global.System.Guid
            Get
                Dim propertyValue As Object
                propertyValue = CType(Me(Me.tableParticipantResponse.PSur_IDColumn),Object)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantResponse.PSur_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ans_ID() As Global.System.Guid
            Get
                Dim propertyValue As Object
                propertyValue = CType(Me(Me.tableParticipantResponse.Ans_IDColumn),Object)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantResponse.Ans_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Dim propertyValue As Object
                propertyValue = CType(Me(Me.tableParticipantResponse.InsertStfpIDColumn),Object)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableParticipantResponse.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableParticipantResponse.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableParticipantResponse.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParticipantSurveyRow() As ParticipantSurveyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_PartSurvey_RartRsp")),ParticipantSurveyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_PartSurvey_RartRsp"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FIPeerGroupPriceRow
        Inherits Global.System.Data.DataRow
        
        Private tableFIPeerGroupPrice As FIPeerGroupPriceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFIPeerGroupPrice = CType(Me.Table,FIPeerGroupPriceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Dim propertyValue As Object
                propertyValue = CType(Me(Me.tableFIPeerGroupPrice.IDColumn),Object)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableFIPeerGroupPrice.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FI_ID() As Global.System.Guid
            Get
                Dim propertyValue As Object
                propertyValue = CType(Me(Me.tableFIPeerGroupPrice.FI_IDColumn),Object)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableFIPeerGroupPrice.FI_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PG_ID() As Global.System.Guid
            Get
                Dim propertyValue As Object
                propertyValue = CType(Me(Me.tableFIPeerGroupPrice.PG_IDColumn),Object)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableFIPeerGroupPrice.PG_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NotToExceedAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIPeerGroupPrice.NotToExceedAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotToExceedAmt' in table 'FIPeerGroupPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIPeerGroupPrice.NotToExceedAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AvgPriceAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFIPeerGroupPrice.AvgPriceAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvgPriceAmt' in table 'FIPeerGroupPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFIPeerGroupPrice.AvgPriceAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Dim propertyValue As Object
                propertyValue = CType(Me(Me.tableFIPeerGroupPrice.InsertStfpIDColumn),Object)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableFIPeerGroupPrice.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableFIPeerGroupPrice.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableFIPeerGroupPrice.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As Global.System.Guid
            Get
                Dim propertyValue As Object
                propertyValue = CType(Me(Me.tableFIPeerGroupPrice.ModifyStfpIDColumn),Object)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableFIPeerGroupPrice.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableFIPeerGroupPrice.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableFIPeerGroupPrice.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIRow() As FIRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_FIPeerGroupPrice_FI")),FIRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_FIPeerGroupPrice_FI"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNotToExceedAmtNull() As Boolean
            Return Me.IsNull(Me.tableFIPeerGroupPrice.NotToExceedAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNotToExceedAmtNull()
            Me(Me.tableFIPeerGroupPrice.NotToExceedAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAvgPriceAmtNull() As Boolean
            Return Me.IsNull(Me.tableFIPeerGroupPrice.AvgPriceAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAvgPriceAmtNull()
            Me(Me.tableFIPeerGroupPrice.AvgPriceAmtColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MFIGroupingRow
        Inherits Global.System.Data.DataRow
        
        Private tableMFIGrouping As MFIGroupingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMFIGrouping = CType(Me.Table,MFIGroupingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Dim propertyValue As Object
                propertyValue = CType(Me(Me.tableMFIGrouping.IDColumn),Object)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableMFIGrouping.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FI_ID() As Global.System.Guid
            Get
                Try 
                    Dim propertyValue As Object
                    propertyValue = CType(Me(Me.tableMFIGrouping.FI_IDColumn),Object)
                    If (propertyValue Is Nothing) Then
                        Return New Global.System.Guid()
                    Else
                        Return CType(propertyValue,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FI_ID' in table 'MFIGrouping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMFIGrouping.FI_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MRx_ID() As Global.System.Guid
            Get
                Try 
                    Dim propertyValue As Object
                    propertyValue = CType(Me(Me.tableMFIGrouping.MRx_IDColumn),Object)
                    If (propertyValue Is Nothing) Then
                        Return New Global.System.Guid()
                    Else
                        Return CType(propertyValue,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRx_ID' in table 'MFIGrouping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMFIGrouping.MRx_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GroupID() As Global.System.Guid
            Get
                Try 
                    Dim propertyValue As Object
                    propertyValue = CType(Me(Me.tableMFIGrouping.GroupIDColumn),Object)
                    If (propertyValue Is Nothing) Then
                        Return New Global.System.Guid()
                    Else
                        Return CType(propertyValue,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupID' in table 'MFIGrouping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMFIGrouping.GroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SequenceNR() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableMFIGrouping.SequenceNRColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SequenceNR' in table 'MFIGrouping' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMFIGrouping.SequenceNRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Dim propertyValue As Object
                propertyValue = CType(Me(Me.tableMFIGrouping.InsertStfpIDColumn),Object)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableMFIGrouping.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableMFIGrouping.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableMFIGrouping.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FIRow() As FIRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MFIGrouping_FI")),FIRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MFIGrouping_FI"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFI_IDNull() As Boolean
            Return Me.IsNull(Me.tableMFIGrouping.FI_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFI_IDNull()
            Me(Me.tableMFIGrouping.FI_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMRx_IDNull() As Boolean
            Return Me.IsNull(Me.tableMFIGrouping.MRx_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMRx_IDNull()
            Me(Me.tableMFIGrouping.MRx_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGroupIDNull() As Boolean
            Return Me.IsNull(Me.tableMFIGrouping.GroupIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGroupIDNull()
            Me(Me.tableMFIGrouping.GroupIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSequenceNRNull() As Boolean
            Return Me.IsNull(Me.tableMFIGrouping.SequenceNRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSequenceNRNull()
            Me(Me.tableMFIGrouping.SequenceNRColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class EBTCardRow
        Inherits Global.System.Data.DataRow
        
        Private tableEBTCard As EBTCardDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEBTCard = CType(Me.Table,EBTCardDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Dim propertyValue As Object
                propertyValue = CType(Me(Me.tableEBTCard.IDColumn),Object)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableEBTCard.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CardNr() As Decimal
            Get
                Return CType(Me(Me.tableEBTCard.CardNrColumn),Decimal)
            End Get
            Set
                Me(Me.tableEBTCard.CardNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncF_ID() As Global.System.Guid
            Get
                Try 
                    Dim propertyValue As Object
                    propertyValue = CType(Me(Me.tableEBTCard.IncF_IDColumn),Object)
                    If (propertyValue Is Nothing) Then
                        Return New Global.System.Guid()
                    Else
                        Return CType(propertyValue,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncF_ID' in table 'EBTCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEBTCard.IncF_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertStfpID() As Global.System.Guid
            Get
                Dim propertyValue As Object
                propertyValue = CType(Me(Me.tableEBTCard.InsertStfpIDColumn),Object)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableEBTCard.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableEBTCard.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableEBTCard.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyStfpID() As Global.System.Guid
            Get
                Dim propertyValue As Object
                propertyValue = CType(Me(Me.tableEBTCard.ModifyStfpIDColumn),Object)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableEBTCard.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableEBTCard.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableEBTCard.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncomeFamilyRow() As IncomeFamilyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_EBTCard_EBTIncomeFamily")),IncomeFamilyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_EBTCard_EBTIncomeFamily"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIncF_IDNull() As Boolean
            Return Me.IsNull(Me.tableEBTCard.IncF_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIncF_IDNull()
            Me(Me.tableEBTCard.IncF_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetEBTIssuanceRows() As EBTIssuanceRow()
            If (Me.Table.ChildRelations("FK_EBTIssuance_EBTCard") Is Nothing) Then
                Return New EBTIssuanceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_EBTIssuance_EBTCard")),EBTIssuanceRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetEBTCardTransactionRows() As EBTCardTransactionRow()
            If (Me.Table.ChildRelations("FK_EBTCardTransaction_EBTCard") Is Nothing) Then
                Return New EBTCardTransactionRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_EBTCardTransaction_EBTCard")),EBTCardTransactionRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetEBTAdjustmentTransactionRows() As EBTAdjustmentTransactionRow()
            If (Me.Table.ChildRelations("FK_EBTAdjustmentTransaction_EBTCard") Is Nothing) Then
                Return New EBTAdjustmentTransactionRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_EBTAdjustmentTransaction_EBTCard")),EBTAdjustmentTransactionRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetARFD4Rows() As ARFD4Row()
            If (Me.Table.ChildRelations("FK_EBTCard_ARFD4") Is Nothing) Then
                Return New ARFD4Row(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_EBTCard_ARFD4")),ARFD4Row())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetEBTRemoteIssuanceRows() As EBTRemoteIssuanceRow()
            If (Me.Table.ChildRelations("FK_EBTRemoteIssuance_EBTCard") Is Nothing) Then
                Return New EBTRemoteIssuanceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_EBTRemoteIssuance_EBTCard")),EBTRemoteIssuanceRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EBTIssuanceRow
        Inherits Global.System.Data.DataRow
        
        Private tableEBTIssuance As EBTIssuanceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEBTIssuance = CType(Me.Table,EBTIssuanceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Global.System.Guid
            Get
                Dim propertyValue As Object
                propertyValue = CType(Me(Me.tableEBTIssuance.IDColumn),Object)
                If (propertyValue Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(propertyValue,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableEBTIssuance.IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
