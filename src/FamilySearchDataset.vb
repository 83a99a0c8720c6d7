Partial Class FamilySearchDataset
    Partial Class FamilySearchResultDataTable

    End Class

End Class
