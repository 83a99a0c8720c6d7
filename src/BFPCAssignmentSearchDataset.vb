' Loads the BFPCAssigmentSearch table through a per-call table adapter, passing every search
' filter through unchanged and returning the integer left in returnValue.
Partial Class BFPCAssignmentSearchDataset
    Public Function Fill(ByVal FFLocalAgencyId As Nullable(Of Integer),
                   ByVal FFClinicId As Nullable(Of Integer),
                   ByVal soundex As Nullable(Of Boolean),
                    ByVal BFPCFirstName As String,
                   ByVal BFPCLastName As String,
                   ByVal category As String,
                   ByVal BFPCNotAssigned As Nullable(Of Boolean),
                   ByVal BFPCRecentlyAssigned As Nullable(Of Boolean),
                   ByVal WICStatusCd As String
                        ) As Integer

        Dim tableAdapter As New BFPCAssignmentSearchDatasetTableAdapters.BFPCAssigmentSearchTableAdapter
        ' Starts at 0, so the method returns 0 if the adapter's Fill leaves it unchanged.
        Dim returnValue As Integer = 0
        tableAdapter.Fill(Me.BFPCAssigmentSearch, FFLocalAgencyId, FFClinicId, soundex,
                       BFPCFirstName, BFPCLastName, category, BFPCNotAssigned, BFPCRecentlyAssigned, WICStatusCd, returnValue)
        ' Each call builds its own adapter, so its connection is closed and the adapter disposed
        ' here instead of kept.
        tableAdapter.Connection.Close()
        tableAdapter.Dispose()

        Return returnValue
    End Function
End Class
