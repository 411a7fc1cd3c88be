Imports App.Forms
Imports FuelLog.Data

Public Class FuelLogTableAdapterTests
    Public Sub New()
        UseCopy()
    End Sub

    <Fact>
    Public Sub FillAndGetDataReturnEveryRecord()
        Dim table As New CarfuelDataSet1.CarFuel_totDataTable()
        ' Fill is expected to return the count of rows it loaded, three for the seeded copy;
        ' Find(2D) works because id is the table's key.
        Assert.Equal(3, New FuelLogTableAdapter().Fill(table))
        Assert.Equal(3, New FuelLogTableAdapter().GetData().Rows.Count)
        Assert.Equal(9.25D, table.Rows.Find(2D)("Gallons_FillUp"))
    End Sub

    <Fact>
    Public Sub FilterReturnsOnlyTheNamedCar()
        Dim fords = New FuelLogTableAdapter().GetDataBy("Ford Focus")
        ' In the seed only rows 1 and 3 are Ford Focus, so the filter must return exactly those,
        ' and a car with no rows gives a count of 0.
        Assert.Equal({1D, 3D}, fords.Select().Select(Function(row) CDec(row("id"))))
        Dim table As New CarfuelDataSet1.CarFuel_totDataTable()
        Assert.Equal(0, New FuelLogTableAdapter().FillBy1(table, "Tesla"))
    End Sub

    <Fact>
    Public Sub ValuesChangeTheRecordOnlyWhileTheOriginalsMatch()
        Assert.Equal(1, New FuelLogTableAdapter().Insert(4, #2/1/2026#, "Kia Rio", 10, Nothing, 8.5D, Nothing, "Cy"))
        Assert.Equal("Kia Rio", Scalar("SELECT brand_model FROM CarFuel_tot WHERE id = 4"))

        Dim adapter As New FuelLogTableAdapter()
        ' The first call passes 1 as one original value where the stored value is Nothing, so no
        ' row matches and nothing changes; the second passes Nothing and changes one row.
        Assert.Equal(0, adapter.Update(#2/1/2026#, "Kia Ceed", 10, 90, 8.5D, True, "Cy", 4, #2/1/2026#, "Kia Rio", 10, 1, 8.5D, Nothing, "Cy"))
        Assert.Equal(1, adapter.Update(#2/1/2026#, "Kia Ceed", 10, 90, 8.5D, True, "Cy", 4, #2/1/2026#, "Kia Rio", 10, Nothing, 8.5D, Nothing, "Cy"))
        ' This overload also takes a new id, moving the record from 4 to 5, and its originals must
        ' equal the values the previous update wrote.
        Assert.Equal(1, New FuelLogTableAdapter().Update(5, #2/2/2026#, "Kia Ceed", 10, 90, 8.5D, True, "Cy", 4, #2/1/2026#, "Kia Ceed", 10, 90, 8.5D, True, "Cy"))
        Assert.Equal(90D, Scalar("SELECT Miles_Stop FROM CarFuel_tot WHERE id = 5"))

        ' A delete whose originals differ in one value (91 against the stored 90) removes nothing,
        ' while the matching one removes the row and leaves the three seeded records.
        Assert.Equal(0, New FuelLogTableAdapter().Delete(5, #2/2/2026#, "Kia Ceed", 10, 91, 8.5D, True, "Cy"))
        Assert.Equal(1, New FuelLogTableAdapter().Delete(5, #2/2/2026#, "Kia Ceed", 10, 90, 8.5D, True, "Cy"))
        Assert.Equal(3L, Scalar("SELECT COUNT(*) FROM CarFuel_tot"))
    End Sub

    <Fact>
    Public Sub UpdateOfATableSavesAddedChangedAndDeletedRows()
        Dim adapter As New FuelLogTableAdapter()
        Dim table = adapter.GetData()
        Dim added = table.NewRow()
        added("brand_model") = "Kia Rio"
        table.Rows.Add(added)
        table.Rows.Find(3D)("Miles_Stop") = 1610D
        table.Rows.Find(2D).Delete()

        ' One added, one changed and one deleted row make three saved rows; afterwards the ids are
        ' expected to be 1, 3 and 4.
        Assert.Equal(3, New FuelLogTableAdapter().Update(table))
        Assert.Equal("1,3,4", Scalar("SELECT group_concat(id) FROM (SELECT id FROM CarFuel_tot ORDER BY id)"))
        Assert.Equal(1610D, Scalar("SELECT Miles_Stop FROM CarFuel_tot WHERE id = 3"))
        Assert.Equal("Kia Rio", Scalar("SELECT brand_model FROM CarFuel_tot WHERE id = 4"))
    End Sub
End Class
