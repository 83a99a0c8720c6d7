''' <summary>
''' The scanned document job: FillScannedDocument returns one family's documents with their images.
''' </summary>
<Collection("SqlServer")>
Public Class ScannedDocumentDatasetTests

    ''' <summary>
    ''' Inserts one document with a plain SqlCommand. The file extension is always 'pdf', and
    ''' VarBinary with size -1 lets the image be any length.
    ''' </summary>
    Private Shared Sub InsertDocument(ByVal id As Guid, ByVal familyId As Guid, ByVal description As String, ByVal scannedDtTm As DateTimeOffset, ByVal image() As Byte)
        Using con As New SqlClient.SqlConnection(SqlServerFixture.ConnectionString)
            Dim cmd As SqlClient.SqlCommand = con.CreateCommand
            cmd.CommandText = "INSERT INTO ScannedDocument (ID, BFam_ID, Description, ScannedDtTm, DocumentImage, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, FileExtension) " &
                "VALUES (@ID, @BFam_ID, @Description, @ScannedDtTm, @DocumentImage, @StfpID, @Dt, @StfpID, @Dt, 'pdf')"
            cmd.Parameters.Add("@ID", SqlDbType.UniqueIdentifier).Value = id
            cmd.Parameters.Add("@BFam_ID", SqlDbType.UniqueIdentifier).Value = familyId
            cmd.Parameters.Add("@Description", SqlDbType.VarChar, 50).Value = description
            cmd.Parameters.Add("@ScannedDtTm", SqlDbType.DateTimeOffset).Value = scannedDtTm
            cmd.Parameters.Add("@DocumentImage", SqlDbType.VarBinary, -1).Value = image
            cmd.Parameters.Add("@StfpID", SqlDbType.UniqueIdentifier).Value = Guid.NewGuid()
            cmd.Parameters.Add("@Dt", SqlDbType.DateTime).Value = Date.Now
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub FillScannedDocument_ReturnsTheFamilysDocumentsWithTheirImages()
        Dim familyId As Guid = Guid.NewGuid()
        Dim olderId As Guid = Guid.NewGuid()
        Dim newerId As Guid = Guid.NewGuid()
        ' The older document is from March and the newer one from April. A third document belongs
        ' to another family and must be left out.
        InsertDocument(olderId, familyId, "Proof of income", New DateTimeOffset(2024, 3, 1, 9, 0, 0, TimeSpan.Zero), New Byte() {1, 2, 3})
        InsertDocument(newerId, familyId, "Proof of address", New DateTimeOffset(2024, 4, 1, 9, 0, 0, TimeSpan.Zero), New Byte() {4, 5, 6, 7})
        InsertDocument(Guid.NewGuid(), Guid.NewGuid(), "Another family", New DateTimeOffset(2024, 5, 1, 9, 0, 0, TimeSpan.Zero), New Byte() {8})

        Dim ds As New ScannedDocumentDataset
        ds.FillScannedDocument(familyId)

        ' The newer document comes first, so the family's documents are expected in descending
        ' ScannedDtTm order.
        Assert.Equal(New Guid() {newerId, olderId}, ds.ScannedDocument.Select(Function(r) r.ID).ToArray())
        ' The images must come back byte for byte with the row they were stored on.
        Assert.Equal(New Byte() {4, 5, 6, 7}, ds.ScannedDocument(0).DocumentImage)
        Assert.Equal(New Byte() {1, 2, 3}, ds.ScannedDocument(1).DocumentImage)
        Assert.Equal("Proof of income", ds.ScannedDocument(1).Description)
    End Sub

End Class
