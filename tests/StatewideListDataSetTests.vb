''' <summary>
''' The statewide list job: FillStatewideListDataSet reads the rows of one FF member number.
''' </summary>
<Collection("SqlServer")>
Public Class StatewideListDataSetTests

    <Fact>
    Public Sub FillStatewideListDataSet_ReadsTheRowsOfTheMember()
        ' The upper bound of Integer.MaxValue keeps memberNr above 99999999, so memberNr - 1 below
        ' cannot overflow.
        Dim memberNr As Integer = New Random().Next(100000000, Integer.MaxValue)
        Dim id As Guid = Guid.NewGuid()
        ' The EBT card number is a Decimal literal (D suffix), and the birth date carries a −5
        ' hour offset. All three are read back and compared.
        TestRows.Insert("StatewideList", "ID", id, "FFMemberID", memberNr, "FirstName", "Ann", "LastName", "Lake",
                        "EBTCardNr", 6012345678901234D, "InsertDt", New Date(2024, 3, 1, 9, 30, 0),
                        "BirthDt", New DateTimeOffset(2020, 5, 6, 0, 0, 0, TimeSpan.FromHours(-5)))
        ' A row for the neighbouring member number must not be read, which the count of 1 checks.
        TestRows.Insert("StatewideList", "ID", Guid.NewGuid(), "FFMemberID", memberNr - 1, "InsertDt", Date.Now)

        Dim ds As New StatewideListDataSet
        ds.FillStatewideListDataSet(memberNr)

        Assert.Equal(1, ds.StatewideList.Count)
        Dim row As StatewideListDataSet.StatewideListRow = ds.StatewideList(0)
        Assert.Equal(id, row.ID)
        Assert.Equal("Lake", row.LastName)
        Assert.Equal(6012345678901234D, row.EBTCardNr)
        Assert.Equal(New Date(2024, 3, 1, 9, 30, 0), row.InsertDt)
        Assert.Equal(New DateTimeOffset(2020, 5, 6, 0, 0, 0, TimeSpan.FromHours(-5)), row.BirthDt)
    End Sub

End Class
