''' <summary>
''' The clinic roster job: ClinicRosterFamilyTableAdapter lists one clinic's roster, and Update saves
''' a family added to it and another removed from it.
''' </summary>
<Collection("SqlServer")>
Public Class FamilyRosterDatasetTests

    <Fact>
    Public Sub GetRosterFamilyIDs_ListsOneClinicsRoster_AndUpdateSavesAnAddAndARemoval()
        Dim clinicId As Guid = Guid.NewGuid()
        Dim otherClinicId As Guid = Guid.NewGuid()
        Dim staffId As Guid = Guid.NewGuid()
        Dim keptId As Guid = Guid.NewGuid()
        Dim removedId As Guid = Guid.NewGuid()
        Dim otherId As Guid = Guid.NewGuid()

        Dim adapter As New FamilyRosterDatasetTableAdapters.ClinicRosterFamilyTableAdapter
        ' The rows are inserted as 20 before 10, so the order asserted below comes from the query
        ' sorting by FFFamilyID, not from insert order.
        adapter.Insert(removedId, clinicId, 20, staffId, Date.Now)
        adapter.Insert(keptId, clinicId, 10, staffId, Date.Now)
        ' A row of another clinic must not appear in clinicId's roster, and it must be left alone
        ' by the update.
        adapter.Insert(otherId, otherClinicId, 15, staffId, Date.Now)

        Dim roster As New FamilyRosterDataset
        adapter.GetRosterFamilyIDs(roster.ClinicRosterFamily, clinicId)

        Assert.Equal(New Integer() {10, 20}, roster.ClinicRosterFamily.Select(Function(r) r.FFFamilyID).ToArray())

        Dim addedId As Guid = Guid.NewGuid()
        roster.ClinicRosterFamily.AddClinicRosterFamilyRow(addedId, clinicId, 30, staffId, Date.Now)
        roster.ClinicRosterFamily.FindByID(removedId).Delete()
        ' Update sends the added row as an insert and the deleted row as a delete.
        adapter.Update(roster.ClinicRosterFamily)

        Dim saved As New FamilyRosterDataset
        adapter.GetRosterFamilyIDs(saved.ClinicRosterFamily, clinicId)
        ' After the removal, the roster is the kept family (10) then the added one (30).
        Assert.Equal(New Guid() {keptId, addedId}, saved.ClinicRosterFamily.Select(Function(r) r.ID).ToArray())

        Dim other As New FamilyRosterDataset
        adapter.GetRosterFamilyIDs(other.ClinicRosterFamily, otherClinicId)
        Assert.Equal(otherId, Assert.Single(other.ClinicRosterFamily).ID)
        adapter.Dispose()
    End Sub

End Class
