''' <summary>
''' The active session jobs: FillActiveSessionDataset with SaveActiveSessionDataset, and
''' IsSessionExist.
''' </summary>
<Collection("SqlServer")>
Public Class ActiveSessionDatasetTests

    ''' <summary>
    ''' Saves one new session with status "A", PreventTimeoutIn False and the given ModifyDt, and
    ''' returns its new random id, so each test reads back only its own row from the shared
    ''' database.
    ''' </summary>
    Private Shared Function SaveNewSession(ByVal modifyDt As Date) As Guid
        Dim sessionId As Guid = Guid.NewGuid()
        Dim ds As New ActiveSessionDataset
        ds.ActiveSession.AddActiveSessionRow(sessionId, "A", Guid.NewGuid(), Guid.NewGuid(), New Date(2024, 5, 1, 8, 0, 0), modifyDt, False)
        ds.SaveActiveSessionDataset()
        Return sessionId
    End Function

    <Fact>
    Public Sub SaveActiveSessionDataset_WritesChangesAndDeletesASession()
        Dim sessionId As Guid = SaveNewSession(New Date(2024, 5, 1, 8, 30, 0))

        Dim read As New ActiveSessionDataset
        read.FillActiveSessionDataset(sessionId)
        Dim row As ActiveSessionDataset.ActiveSessionRow = Assert.Single(read.ActiveSession)
        Assert.Equal("A", row.Status)
        Assert.Equal(New Date(2024, 5, 1, 8, 30, 0), row.ModifyDt)
        Assert.False(row.PreventTimeoutIn)

        row.Status = "I"
        row.PreventTimeoutIn = True
        read.SaveActiveSessionDataset()

        Dim changed As New ActiveSessionDataset
        changed.FillActiveSessionDataset(sessionId)
        Assert.Equal("I", changed.ActiveSession(0).Status)
        Assert.True(changed.ActiveSession(0).PreventTimeoutIn)

        changed.ActiveSession(0).Delete()
        changed.SaveActiveSessionDataset()

        Dim deleted As New ActiveSessionDataset
        deleted.FillActiveSessionDataset(sessionId)
        Assert.Empty(deleted.ActiveSession)
    End Sub

    <Fact>
    Public Sub IsSessionExist_FindsAnExistingSessionAndMovesItsModifyDtOn()
        Dim sessionId As Guid = SaveNewSession(New Date(2024, 5, 1, 8, 30, 0))
        ' IsSessionExist is expected to set ModifyDt to the current UTC time rather than keep
        ' 08:30. The window therefore opens a second before the call and closes a second after it,
        ' to allow for clock ticks.
        Dim before As Date = DateTime.UtcNow.AddSeconds(-1)

        Assert.True(New ActiveSessionDataset().IsSessionExist(sessionId))

        Dim read As New ActiveSessionDataset
        read.FillActiveSessionDataset(sessionId)
        Assert.InRange(read.ActiveSession(0).ModifyDt, before, DateTime.UtcNow.AddSeconds(1))
    End Sub

    <Fact>
    Public Sub IsSessionExist_IsFalseForAnUnknownIdAndForTheEmptyGuid()
        Dim ds As New ActiveSessionDataset

        Assert.False(ds.IsSessionExist(Guid.NewGuid()))
        ' The empty Guid is refused just like an unknown id.
        Assert.False(ds.IsSessionExist(Guid.Empty))
        ' A check that finds nothing loads no rows into the dataset.
        Assert.Empty(ds.ActiveSession)
    End Sub

End Class
