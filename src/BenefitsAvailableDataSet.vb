' Loads this dataset's BenefitsAvailable table through a typed table adapter, filtered by three
' optional IDs and an economic unit number, then releases the adapter.
Partial Class BenefitsAvailableDataSet

   Public Sub FillBenefitsAvailableDataSet(ByVal LA_ID As System.Nullable(Of System.Guid), _
                                           ByVal clinicID As System.Nullable(Of System.Guid), _
                                           ByVal stfpID As System.Nullable(Of System.Guid), _
                                           ByVal economicUnitNumber As String)

      Dim benefitsAvailableTableAdtr As New BenefitsAvailableDataSetTableAdapters.BenefitsAvailableTableAdapter

      ' Rows land in this dataset's own BenefitsAvailable table, and the nullable IDs pass
      ' unchanged into the adapter's query.
      benefitsAvailableTableAdtr.Fill(BenefitsAvailable, LA_ID, clinicID, stfpID,
                                      economicUnitNumber)

      ' The connection is closed before the adapter is disposed, so it is released once the rows
      ' are loaded.
      benefitsAvailableTableAdtr.Connection.Close()
      benefitsAvailableTableAdtr.Dispose()

   End Sub
   
End Class
