''' <summary>
''' The light family job: FillLightBenefitFamily returns one row for each member of the family.
''' </summary>
<Collection("SqlServer")>
Public Class LightBenefitFamilyDatasetTests

    ''' <summary>
    ''' Inserts one member with a plain SqlCommand. FFMemberID is always 1 and ParentGuardian2In is
    ''' always 0, while the names, flags and family come from the caller.
    ''' </summary>
    Private Shared Sub InsertMember(ByVal id As Guid, ByVal familyId As Guid, ByVal firstName As String, ByVal middleName As String, ByVal lastName As String, ByVal proxyIn As Boolean, ByVal parentGuardianIn As Boolean)
        Using con As New SqlClient.SqlConnection(SqlServerFixture.ConnectionString)
            Dim cmd As SqlClient.SqlCommand = con.CreateCommand
            cmd.CommandText = "INSERT INTO FamilyMember (ID, FFMemberID, FirstName, MiddleName, LastName, ParentGuardianIn, ParentGuardian2In, ProxyIn, BFam_ID, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt) " &
                "VALUES (@ID, 1, @FirstName, @MiddleName, @LastName, @ParentGuardianIn, 0, @ProxyIn, @BFam_ID, @StfpID, @Dt, @StfpID, @Dt)"
            cmd.Parameters.Add("@ID", SqlDbType.UniqueIdentifier).Value = id
            cmd.Parameters.Add("@FirstName", SqlDbType.VarChar, 30).Value = firstName
            ' A Nothing middle name becomes DBNull, because ADO.NET does not send a parameter
            ' whose Value is Nothing.
            cmd.Parameters.Add("@MiddleName", SqlDbType.VarChar, 30).Value = If(middleName, CObj(DBNull.Value))
            cmd.Parameters.Add("@LastName", SqlDbType.VarChar, 30).Value = lastName
            cmd.Parameters.Add("@ParentGuardianIn", SqlDbType.Bit).Value = parentGuardianIn
            cmd.Parameters.Add("@ProxyIn", SqlDbType.Bit).Value = proxyIn
            cmd.Parameters.Add("@BFam_ID", SqlDbType.UniqueIdentifier).Value = familyId
            cmd.Parameters.Add("@StfpID", SqlDbType.UniqueIdentifier).Value = Guid.NewGuid()
            cmd.Parameters.Add("@Dt", SqlDbType.DateTime).Value = Date.Now
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub FillLightBenefitFamily_ReturnsTheTwoMembersOfTheFamily()
        Dim familyId As Guid = Guid.NewGuid()
        Dim motherId As Guid = Guid.NewGuid()
        Dim childId As Guid = Guid.NewGuid()
        InsertMember(motherId, familyId, "Ann", "Marie", "Lake", False, True)
        InsertMember(childId, familyId, "Ben", Nothing, "Lake", True, False)
        ' A member of another family, which must not be read.
        InsertMember(Guid.NewGuid(), Guid.NewGuid(), "Carl", Nothing, "Stone", False, True)

        Dim ds As New LightBenefitFamilyDataset
        ' Only the family id matters to this test; the second argument stays False.
        ds.FillLightBenefitFamily(familyId, False)

        Assert.Equal(2, ds.LightFamilyMember.Count)
        Dim mother As LightBenefitFamilyDataset.LightFamilyMemberRow = ds.LightFamilyMember.FindByID(motherId)
        ' Name joins the first, middle and last names with single spaces.
        Assert.Equal("Ann Marie Lake", mother.Name)
        Assert.True(mother.parentguardianIn)
        Assert.False(mother.proxyin)
        Dim child As LightBenefitFamilyDataset.LightFamilyMemberRow = ds.LightFamilyMember.FindByID(childId)
        ' With a NULL middle name, Name is "Ben Lake" with no doubled space.
        Assert.Equal("Ben Lake", child.Name)
        Assert.True(child.proxyin)
    End Sub

End Class
