' Loads participant search rows into this typed dataset's RetParticipantSimpleSearch table through
' a table adapter that is created, used and disposed within a single call.
Imports TALMEBEX.Services.ClinicServices.Datasets.RetParticipantSimpleSearchDatasetTableAdapters


Partial Class RetParticipantSimpleSearchDataset
    
    Partial Public Class RetParticipantSimpleSearchDataTable
        
    End Class

#Region "Fill"

    Public Sub Fill(ByVal FFLocalAgencyID As System.Nullable(Of Integer), ByVal familyId As System.Nullable(Of Integer), ByVal personID As System.Nullable(Of Integer), ByVal oldParticipantID As String)
        Dim ta As New TALMEBEX.Services.ClinicServices.Datasets.RetParticipantSimpleSearchDatasetTableAdapters.RetParticipantSimpleSearchTableAdapter
        ' All four filter arguments go unchanged to the adapter, which fills this dataset's table
        ' in place.
        ta.Fill(Me.RetParticipantSimpleSearch, FFLocalAgencyID, familyId, personID, oldParticipantID)
        ' The adapter's connection is closed before the adapter is disposed.
        ta.Connection.Close()
        ta.Dispose()

    End Sub
#End Region

End Class
