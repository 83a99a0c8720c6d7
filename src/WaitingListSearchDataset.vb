' Fills this dataset's WaitingListSearch table through a new table adapter, passing the agency,
' clinic, category, priority and date-range arguments through unchanged, then releasing the
' adapter.
Imports TALMEBEX.Services.ClinicServices.Datasets.WaitingListSearchDatasetTableAdapters
Partial Class WaitingListSearchDataset
    Public Sub Fill(ByVal FFLocalAgencyId As Integer?, ByVal FFClinicId As Integer?, ByVal category As String, ByVal priority As Integer?, ByVal effStartDate As String, ByVal effEndDate As String)
        Dim _WaitingListSearchTableAdapter As New WaitingListSearchTableAdapter
        _WaitingListSearchTableAdapter.Fill(Me.WaitingListSearch, FFLocalAgencyId, FFClinicId, category, priority, effStartDate, effEndDate)
        ' Closes the adapter's connection before disposing of the adapter.
        _WaitingListSearchTableAdapter.Connection.Close()
        _WaitingListSearchTableAdapter.Dispose()
    End Sub
End Class
