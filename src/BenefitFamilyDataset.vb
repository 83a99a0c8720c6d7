' Loads and saves four tables of this dataset (StateRx, SRxContents, StateFI and SFIContents),
' each through a table adapter created for the call and disposed when done. FillStateRxDataset
' fills the tables one after another. SaveStateRxDataset writes changes in two passes: first the
' deleted rows of every table, then the added or modified rows, in a fixed table order.
Option Strict Off
Option Explicit On

Imports TALMEBEX.Services.ClinicServices.Datasets.BenefitFamilyDatasetTableAdapters

Partial Public Class BenefitFamilyDataset
    Inherits Global.System.Data.DataSet

#Region "State Specific Fill Datasets for Utility/AP"

    ''' <summary>
    ''' Delegates to the five-parameter overload, passing Nothing as its last argument.
    ''' </summary>
    Public Sub FillBenefitFamilyDataset(ByVal id As System.Guid, ByVal isEBTState As Boolean, ByVal isMergeUtility As Boolean, ByVal isFarmersMarketState As Boolean)
        FillBenefitFamilyDataset(id, isEBTState, isMergeUtility, isFarmersMarketState, Nothing)
    End Sub


#End Region

#Region "State Specific Fill Datasets for Minimum Data Fill"

    ''' <summary>
    ''' Each adapter's connection is closed and the adapter is disposed before the next table is
    ''' filled, so only one adapter is live at a time.
    ''' </summary>
    Public Sub FillStateRxDataset()
        Dim stateRxTA As New StateRxTableAdapter
        stateRxTA.Fill(Me.StateRx)
        stateRxTA.Connection.Close()
        stateRxTA.Dispose()

        Dim sRxContentsTA As New SRxContentsTableAdapter
        sRxContentsTA.Fill(Me.SRxContents)
        sRxContentsTA.Connection.Close()
        sRxContentsTA.Dispose()

        Dim stateFITA As New StateFITableAdapter
        stateFITA.Fill(Me.StateFI)
        stateFITA.Connection.Close()
        stateFITA.Dispose()

        Dim sFIContentsTA As New SFIContentsTableAdapter
        sFIContentsTA.Fill(Me.SFIContents)
        sFIContentsTA.Connection.Close()
        sFIContentsTA.Dispose()

    End Sub

#End Region

#Region "State Specific Save AP datasets"

    Public Sub SaveStateRxDataset()
        Dim sRxContentsTA As New SRxContentsTableAdapter
        Dim stateRxTA As New StateRxTableAdapter
        Dim stateFITA As New StateFITableAdapter
        Dim sFIContentsTA As New SFIContentsTableAdapter

        ' Holds the rows of one table in one row state, so each Update call sends only that kind
        ' of change.
        Dim rows As Data.DataRow()

        ' Deletions run contents tables first: SFIContents before StateFI, and SRxContents before
        ' StateRx. This is the reverse of the insert order below. The adapters stay open for the
        ' second pass.
        rows = Me.SFIContents.Select(Nothing, Nothing, Data.DataViewRowState.Deleted)
        sFIContentsTA.Update(rows)

        rows = Me.StateFI.Select(Nothing, Nothing, Data.DataViewRowState.Deleted)
        stateFITA.Update(rows)

        rows = Me.SRxContents.Select(Nothing, Nothing, Data.DataViewRowState.Deleted)
        sRxContentsTA.Update(rows)

        rows = Me.StateRx.Select(Nothing, Nothing, Data.DataViewRowState.Deleted)
        stateRxTA.Update(rows)


        ' In the second pass, StateFI and StateRx rows are written before their contents tables.
        ' Each adapter is closed and disposed right after its last Update.
        rows = Me.StateFI.Select(Nothing, Nothing, Data.DataViewRowState.ModifiedCurrent Or Data.DataViewRowState.Added)
        stateFITA.Update(rows)
        stateFITA.Connection.Close()
        stateFITA.Dispose()
        stateFITA = Nothing

        rows = Me.SFIContents.Select(Nothing, Nothing, Data.DataViewRowState.ModifiedCurrent Or Data.DataViewRowState.Added)
        sFIContentsTA.Update(rows)
        sFIContentsTA.Connection.Close()
        sFIContentsTA.Dispose()

        rows = Me.StateRx.Select(Nothing, Nothing, Data.DataViewRowState.ModifiedCurrent Or Data.DataViewRowState.Added)
        stateRxTA.Update(rows)
        stateRxTA.Connection.Close()
        stateRxTA.Dispose()
        stateRxTA = Nothing

        rows = Me.SRxContents.Select(Nothing, Nothing, Data.DataViewRowState.ModifiedCurrent Or Data.DataViewRowState.Added)
        sRxContentsTA.Update(rows)
        sRxContentsTA.Connection.Close()
        sRxContentsTA.Dispose()
        sRxContentsTA = Nothing
    End Sub

#End Region

End Class
