' Runs one of two search queries through a new table adapter, passing the dataset's
' FamilySearchResult table for the results. Each method creates its own adapter, runs its query,
' closes the adapter's connection and disposes the adapter, so no adapter outlives a call.
Partial Class FamilySearchNonSimpleDataset

    Public Sub AdvancedSearch(ByVal localagencyid As Int32?, ByVal clinicid As Int32?, ByVal soundex As Boolean?, ByVal aliasname As Boolean?, ByVal waitinglist As Boolean?, ByVal lastname As String, ByVal firstname As String, ByVal birthdt As String, ByVal zipcode As String, ByVal homephoneareacode As String, ByVal homephone As String)
        Dim famAdp As New FamilySearchNonSimpleDatasetTableAdapters.FamilySearchResultTableAdapter
        ' The nullable filters are passed unchanged, and this method adds the aliasname flag that
        ' the statewide search lacks.
        famAdp.SearchFamily(Me.FamilySearchResult, localagencyid, clinicid, soundex, aliasname, waitinglist, lastname, firstname, birthdt, zipcode, homephoneareacode, homephone)
        ' The connection is closed explicitly before Dispose, in the same order in both methods.
        famAdp.Connection.Close()
        famAdp.Dispose()
        
    End Sub

    Public Sub ParticipantSketchSearch(ByVal localagencyid As Int32?, ByVal clinicid As Int32?, ByVal soundex As Boolean?, ByVal waitinglist As Boolean?, ByVal lastname As String, ByVal firstname As String, ByVal birthdt As String, ByVal zipcode As String, ByVal homephoneareacode As String, ByVal homephone As String, FFMemberID As Int32)
        Dim famAdp As New FamilySearchNonSimpleDatasetTableAdapters.FamilySearchResultTableAdapter
        ' This query takes the non-nullable FFMemberID as its last argument.
        famAdp.SearchStatewideList(FamilySearchResult, localagencyid, clinicid, soundex, waitinglist, lastname, firstname, birthdt, zipcode, homephoneareacode, homephone, FFMemberID)
        famAdp.Connection.Close()
        famAdp.Dispose()

    End Sub

End Class
