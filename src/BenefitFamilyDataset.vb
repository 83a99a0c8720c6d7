Option Strict Off
Option Explicit On

Imports TALMEBEX.Services.ClinicServices.Datasets.BenefitFamilyDatasetTableAdapters

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet

#Region "State Specific Fill Datasets for Utility/AP"

    Public Sub FillBenefitFamilyDataset(ByVal id As System.Guid, ByVal isEBTState As Boolean, ByVal isMergeUtility As Boolean, ByVal isFarmersMarketState As Boolean)
        FillBenefitFamilyDataset(id, isEBTState, isMergeUtility, isFarmersMarketState, Nothing)
    End Sub


#End Region

#Region "State Specific Fill Datasets for Minimum Data Fill"

    ''' <summary>
    ''' Fills the four tables in turn, closing and disposing each adapter before the next one opens.
    ''' </summary>
    Public Sub FillStateRxDataset()
        Dim adp As New StateRxTableAdapter
        adp.Fill(Me.StateRx)
        adp.Connection.Close()
        adp.Dispose()

        Dim adp2 As New SRxContentsTableAdapter
        adp2.Fill(Me.SRxContents)
        adp2.Connection.Close()
        adp2.Dispose()

        Dim adp3 As New StateFITableAdapter
        adp3.Fill(Me.StateFI)
        adp3.Connection.Close()
        adp3.Dispose()

        Dim adp4 As New SFIContentsTableAdapter
        adp4.Fill(Me.SFIContents)
        adp4.Connection.Close()
        adp4.Dispose()

    End Sub

#End Region

#Region "State Specific Save AP datasets"

    ''' <summary>
    ''' Saves all four tables in two passes, first deletions and then additions and changes, handled
    ''' table by table so the links between tables hold at every step.
    ''' </summary>
    Public Sub SaveStateRxDataset()
        Dim adp2 As New SRxContentsTableAdapter
        Dim adp As New StateRxTableAdapter
        Dim adp3 As New StateFITableAdapter
        Dim adp4 As New SFIContentsTableAdapter

        Dim rows As Data.DataRow()

        ' Deleted rows go out contents-first, so SFIContents before StateFI and SRxContents before
        ' StateRx.
        rows = Me.SFIContents.Select(Nothing, Nothing, Data.DataViewRowState.Deleted)
        adp4.Update(rows)

        rows = Me.StateFI.Select(Nothing, Nothing, Data.DataViewRowState.Deleted)
        adp3.Update(rows)

        rows = Me.SRxContents.Select(Nothing, Nothing, Data.DataViewRowState.Deleted)
        adp2.Update(rows)

        rows = Me.StateRx.Select(Nothing, Nothing, Data.DataViewRowState.Deleted)
        adp.Update(rows)


        ' Additions and changes go out table-first, so StateFI rows reach the database before
        ' SFIContents rows. Each adapter can close here because its deletions were already sent.
        rows = Me.StateFI.Select(Nothing, Nothing, Data.DataViewRowState.ModifiedCurrent Or Data.DataViewRowState.Added)
        adp3.Update(rows)
        adp3.Connection.Close()
        adp3.Dispose()
        adp3 = Nothing

        rows = Me.SFIContents.Select(Nothing, Nothing, Data.DataViewRowState.ModifiedCurrent Or Data.DataViewRowState.Added)
        adp4.Update(rows)
        adp4.Connection.Close()
        adp4.Dispose()

        rows = Me.StateRx.Select(Nothing, Nothing, Data.DataViewRowState.ModifiedCurrent Or Data.DataViewRowState.Added)
        adp.Update(rows)
        adp.Connection.Close()
        adp.Dispose()
        adp = Nothing

        rows = Me.SRxContents.Select(Nothing, Nothing, Data.DataViewRowState.ModifiedCurrent Or Data.DataViewRowState.Added)
        adp2.Update(rows)
        adp2.Connection.Close()
        adp2.Dispose()
        adp2 = Nothing
    End Sub

#End Region

End Class
