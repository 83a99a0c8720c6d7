''' <summary>
''' The certification snapshot jobs: FillCertificationSnapshotDataSet reads the snapshots of one
''' family member, and SaveCertificationSnapshotDataSet writes the table's changes.
''' </summary>
<Collection("SqlServer")>
Public Class CertificationSnapshotDataSetTests

    ''' <summary>
    ''' Writes one snapshot through TestRows.Insert as column/value pairs. Only the id, member and
    ''' first name vary; the weight, flags, priority and birth date are fixed values that the read
    ''' test checks after they round-trip.
    ''' </summary>
    Private Shared Sub InsertSnapshot(ByVal id As Guid, ByVal memberId As Guid, ByVal firstName As String)
        TestRows.Insert("CertificationSnapshot", "ID", id, "FMem_ID", memberId, "FirstName", firstName, "WeightLBS", 30.25D,
                        "BFEverIn", True, "BFNowIn", False, "RegisterIn", True, "FoodStampIn", False, "MedicalAssistanceIn", False,
                        "TANFIn", False, "HighRiskIn", False, "Priority", CByte(3), "InsertStfpID", Guid.NewGuid(), "InsertDt", Date.Now,
                        "BirthDt", New DateTimeOffset(2022, 1, 15, 0, 0, 0, TimeSpan.Zero))
    End Sub

    <Fact>
    Public Sub FillCertificationSnapshotDataSet_ReadsTheSnapshotsOfTheMember()
        ' Two snapshots go to memberId and one goes to another random member. A count of 2
        ' therefore shows that the fill keeps only the given member's rows.
        Dim memberId As Guid = Guid.NewGuid()
        Dim firstId As Guid = Guid.NewGuid()
        InsertSnapshot(firstId, memberId, "Ann")
        InsertSnapshot(Guid.NewGuid(), memberId, "Ann")
        InsertSnapshot(Guid.NewGuid(), Guid.NewGuid(), "Ben")

        Dim ds As New CertificationSnapshotDataSet
        ds.FillCertificationSnapshotDataSet(memberId)

        Assert.Equal(2, ds.CertificationSnapshot.Count)
        ' FindByID looks the row up by its ID key, so the check does not depend on the order in
        ' which the fill returns rows.
        Dim row As CertificationSnapshotDataSet.CertificationSnapshotRow = ds.CertificationSnapshot.FindByID(firstId)
        Assert.Equal("Ann", row.FirstName)
        Assert.Equal(30.25D, row.WeightLBS)
        Assert.True(row.BFEverIn)
        Assert.Equal(CByte(3), row.Priority)
        ' The birth date is written with a zero offset and compared as a DateTimeOffset, so the
        ' offset must survive the read as well as the date.
        Assert.Equal(New DateTimeOffset(2022, 1, 15, 0, 0, 0, TimeSpan.Zero), row.BirthDt)
    End Sub

    <Fact>
    Public Sub SaveCertificationSnapshotDataSet_WritesNewChangedAndDeletedRows()
        Dim memberId As Guid = Guid.NewGuid()
        Dim changedId As Guid = Guid.NewGuid()
        Dim deletedId As Guid = Guid.NewGuid()
        ' Both rows belong to memberId, so the later refill by that member sees every row this
        ' test touches.
        InsertSnapshot(changedId, memberId, "Ann")
        InsertSnapshot(deletedId, memberId, "Ann")
        Dim ds As New CertificationSnapshotDataSet
        ds.FillCertificationSnapshotDataSet(memberId)

        ' Editing and deleting rows of a filled table marks them Modified and Deleted, so one save
        ' call covers an update, a delete and the insert below.
        ds.CertificationSnapshot.FindByID(changedId).FirstName = "Anna"
        ds.CertificationSnapshot.FindByID(deletedId).Delete()
        ' The row from NewCertificationSnapshotRow stays detached until
        ' AddCertificationSnapshotRow. The test sets every flag and the insert fields on it before
        ' adding it.
        Dim added As CertificationSnapshotDataSet.CertificationSnapshotRow = ds.CertificationSnapshot.NewCertificationSnapshotRow()
        added.ID = Guid.NewGuid()
        added.FMem_ID = memberId
        added.FirstName = "Cara"
        added.BFEverIn = False
        added.BFNowIn = False
        added.RegisterIn = False
        added.FoodStampIn = True
        added.MedicalAssistanceIn = False
        added.TANFIn = False
        added.HighRiskIn = True
        added.InsertStfpID = Guid.NewGuid()
        added.InsertDt = Date.Now
        ds.CertificationSnapshot.AddCertificationSnapshotRow(added)
        ds.SaveCertificationSnapshotDataSet()

        ' A fresh dataset is filled so the checks read what the database holds, not the in-memory
        ' rows. The count of 2 is the changed row plus the added one.
        Dim saved As New CertificationSnapshotDataSet
        saved.FillCertificationSnapshotDataSet(memberId)
        Assert.Equal(2, saved.CertificationSnapshot.Count)
        Assert.Equal("Anna", saved.CertificationSnapshot.FindByID(changedId).FirstName)
        ' FindByID gives Nothing for a key that is absent, which shows the deleted row was removed
        ' from the table.
        Assert.Null(saved.CertificationSnapshot.FindByID(deletedId))
        Assert.True(saved.CertificationSnapshot.FindByID(added.ID).HighRiskIn)
    End Sub

End Class
