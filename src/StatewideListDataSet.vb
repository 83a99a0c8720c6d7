' Fills the StatewideList table with rows for one member id, using a table adapter created and
' disposed within each call.
Partial Class StatewideListDataSet

    Public Sub FillStatewideListDataSet(ByVal FFMemberId As Integer)
        Dim adapter As New StatewideListDataSetTableAdapters.StatewideListTableAdapter()
        adapter.Fill(StatewideList, FFMemberId)
        adapter.Connection.Close()
        adapter.Dispose()
    End Sub

End Class
