' Loads the BFPCCaseloadSearch table from the search filters through a table adapter created and
' released within each call, returning the value left in the function's own result variable.
Partial Class BFPCCaseloadSearchDataset

    Public Function Fill(ByVal FFLocalAgencyId As Nullable(Of Integer), ByVal FFClinicId As Nullable(Of Integer), ByVal soundex As Boolean, ByVal lastName As String, ByVal firstName As String, ByVal BFPCFirstName As String, ByVal BFPCLastName As String, ByVal category As String, ByVal BFPCNotAssigned As Boolean, ByVal BFPCRecentlyAssigned As Boolean, ByVal WICStatusCd As String) As Integer
        Dim dta As New TALMEBEX.Services.ClinicServices.Datasets.BFPCCaseloadSearchDatasetTableAdapters.BFPCCaseloadSearchTableAdapter
        Fill = 0
        ' Fill starts at 0 and goes in as the last argument, so the caller gets 0 unless the
        ' adapter sets it through that argument.
        dta.Fill(BFPCCaseloadSearch, FFLocalAgencyId, FFClinicId, soundex, lastName, firstName, BFPCFirstName, BFPCLastName, category, BFPCNotAssigned, BFPCRecentlyAssigned, WICStatusCd, Fill)
        ' The adapter is made fresh per call, so closing and disposing it here keeps no connection
        ' open between calls.
        dta.Connection.Close()
        dta.Dispose()
        Return Fill
    End Function

End Class
