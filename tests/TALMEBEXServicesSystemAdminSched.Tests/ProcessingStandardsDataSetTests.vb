''' <summary>
''' Saves ProcessingStandardsDataSet rows to the shared "WIC database" and reloads them with Fill.
''' It checks that a standard comes back with its categories, that edits and deletions are written,
''' and that Fill orders standards by effective date. Fill loads every stored standard, so rows are
''' found by ID rather than counted.
''' </summary>
<Collection("WIC database")>
Public Class ProcessingStandardsDataSetTests

    Private ReadOnly staffID As Guid = Guid.NewGuid()
    ''' <summary>
    ''' The 500 ms part lets the ItemArray comparisons check that sub-second time survives the round
    ''' trip.
    ''' </summary>
    Private ReadOnly stamp As New Date(2026, 11, 30, 16, 45, 10, 500)

    <Fact>
    Public Sub SavedStandardComesBackWithItsCategoriesAndTakesEdits()
        Dim ds As New ProcessingStandardsDataSet()
        Dim effective As New DateTimeOffset(2027, 1, 1, 0, 0, 0, TimeSpan.FromHours(-5))
        Dim standard = ds.ProcessingStandard.AddProcessingStandardRow(Guid.NewGuid(), staffID, stamp, staffID, stamp, effective.AddDays(-30), effective, Nothing)
        ' EndDt becomes DBNull, replacing whatever the Nothing argument stored.
        standard.SetEndDtNull()
        ' Passing the standard row links each category to it through the relation that
        ' GetProcessingStandardCategoryRows follows after reload.
        Dim kept = ds.ProcessingStandardCategory.AddProcessingStandardCategoryRow(Guid.NewGuid(), standard, "PREG", "AG00", "AG99", Nothing, "WALK", "10", "20", staffID, stamp, staffID, stamp)
        Dim dropped = ds.ProcessingStandardCategory.AddProcessingStandardCategoryRow(Guid.NewGuid(), standard, "INFT", Nothing, Nothing, Nothing, Nothing, "30", Nothing, staffID, stamp, staffID, stamp)
        ds.SaveProcessingStandardsDataSet()

        Dim loaded As New ProcessingStandardsDataSet()
        loaded.Fill()
        Dim standardBack = loaded.ProcessingStandard.FindByID(standard.ID)
        Assert.Equal(standard.ItemArray, standardBack.ItemArray)
        ' Sorting by ParticipantTypeCd puts INFT before PREG, so index 0 is dropped and index 1 is
        ' kept.
        Dim categories = standardBack.GetProcessingStandardCategoryRows().OrderBy(Function(row) row.ParticipantTypeCd).ToArray()
        Assert.Equal({dropped.ID, kept.ID}, categories.Select(Function(row) row.ID))
        Assert.Equal(kept.ItemArray, categories(1).ItemArray)
        Assert.Same(standardBack, categories(0).ProcessingStandardRow)

        categories(1).WalkInCd = "APPT"
        categories(0).Delete()
        ' One save writes the edit to kept and the deletion of dropped.
        loaded.SaveProcessingStandardsDataSet()

        Dim reloaded As New ProcessingStandardsDataSet()
        reloaded.Fill()
        Dim remaining = reloaded.ProcessingStandard.FindByID(standard.ID).GetProcessingStandardCategoryRows()
        Assert.Equal("APPT", remaining.Single().WalkInCd)
        Assert.Equal(kept.ID, remaining.Single().ID)
    End Sub

    <Fact>
    Public Sub FillOrdersStandardsByEffectiveDate()
        Dim ds As New ProcessingStandardsDataSet()
        Dim later = ds.ProcessingStandard.AddProcessingStandardRow(Guid.NewGuid(), staffID, stamp, staffID, stamp, DateTimeOffset.Now, New DateTimeOffset(2031, 3, 1, 0, 0, 0, TimeSpan.Zero), DateTimeOffset.Now)
        Dim earlier = ds.ProcessingStandard.AddProcessingStandardRow(Guid.NewGuid(), staffID, stamp, staffID, stamp, DateTimeOffset.Now, New DateTimeOffset(2031, 2, 28, 23, 0, 0, TimeSpan.FromHours(-2)), DateTimeOffset.Now)
        ds.SaveProcessingStandardsDataSet()

        Dim loaded As New ProcessingStandardsDataSet()
        loaded.Fill()

        Dim order = loaded.ProcessingStandard.Select(Function(row) row.ID).ToList()
        ' Order follows the instant, not the written date: 2031-02-28 23:00 -02:00 is 2031-03-01
        ' 01:00 UTC, one hour after later's midnight UTC.
        Assert.True(order.IndexOf(later.ID) < order.IndexOf(earlier.ID), "2031-03-01 00:00 UTC comes before 2031-02-28 23:00 -02:00")
        ' The whole loaded list must already be in EffectiveDt order, including rows saved by
        ' other tests.
        Assert.Equal(loaded.ProcessingStandard.OrderBy(Function(row) row.EffectiveDt).Select(Function(row) row.ID), order)
    End Sub

End Class
