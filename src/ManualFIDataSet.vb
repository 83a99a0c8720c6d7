' Loads this dataset's FI and ProductContainer tables through typed table adapters, passing the
' FINumbers string as the query parameter. Each method creates a new adapter for each table, fills
' it, then closes the connection and disposes the adapter.
Partial Class ManualFIDataSet

    Public Sub FillProductContainerDataset(ByVal FINumbers As String)
        Dim taProductContainer As ManualFIDataSetTableAdapters.ProductContainerTableAdapter = New ManualFIDataSetTableAdapters.ProductContainerTableAdapter
        taProductContainer.Fill(Me.ProductContainer, FINumbers)
        taProductContainer.Connection.Close()
        taProductContainer.Dispose()
    End Sub

    ''' <summary>
    ''' This loads FI and then repeats FillProductContainerDataset's work, so calling both methods
    ''' runs the ProductContainer query twice.
    ''' </summary>
    Public Sub FillManualFIDataset(ByVal FINumbers As String)
        Dim daFI As ManualFIDataSetTableAdapters.FITableAdapter = New ManualFIDataSetTableAdapters.FITableAdapter
        daFI.Fill(Me.FI, FINumbers)
        daFI.Connection.Close()
        daFI.Dispose()
        Dim adapter As ManualFIDataSetTableAdapters.ProductContainerTableAdapter = New ManualFIDataSetTableAdapters.ProductContainerTableAdapter
        adapter.Fill(Me.ProductContainer, FINumbers)
        adapter.Connection.Close()
        adapter.Dispose()
    End Sub

End Class
