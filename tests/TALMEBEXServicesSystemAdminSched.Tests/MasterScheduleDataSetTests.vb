''' <summary>
''' Exercises MasterScheduleDataSet against the database shared by the "WIC database" collection.
''' SaveClinic stores, for one clinic, two resources and then schedules, columns, appointments and a
''' history row through SaveMasterScheduleDataSet. The fill methods are then checked to load only
''' that clinic and only the right dates, and edits are saved and reloaded. Dates are built from
''' Date.Today, so the checks hold on any run day. Each test uses a new clinic ID and often saves a
''' second clinic, so rows left by other tests don't change its counts.
''' </summary>
<Collection("WIC database")>
Public Class MasterScheduleDataSetTests

    Private ReadOnly staffID As Guid = Guid.NewGuid()
    ''' <summary>
    ''' The 250 ms part lets the ItemArray comparisons check that sub-second time survives a save
    ''' and reload.
    ''' </summary>
    Private ReadOnly stamp As New Date(2026, 12, 1, 10, 0, 0, 250)

    ''' <summary>Noon of the day that lies the given number of days from today.</summary>
    Private Shared Function Day(offset As Integer) As DateTimeOffset
        ' The result carries the local offset of that noon; for example, offset -1 gives yesterday
        ' at 12:00 local time.
        Return New DateTimeOffset(Date.Today.AddDays(offset).AddHours(12))
    End Function

    Private Sub AddSchedule(ds As MasterScheduleDataSet, clinicID As Guid, resource As MasterScheduleDataSet.ScheduleResourceRow, offset As Integer)
        ' Start and end are 4 hours before and 5 hours after noon, 08:00 to 17:00, and the
        ' appointment runs 09:00 to 10:00.
        Dim schedule = ds.MasterSchedule.AddMasterScheduleRow(Guid.NewGuid(), clinicID, Nothing, Nothing, staffID, stamp, staffID, stamp, Day(offset), Day(offset).AddHours(-4), Day(offset).AddHours(5))
        ' The column is linked by row object to the schedule and to the given resource, so that
        ' resource must already be in ds.
        ds.MasterScheduleColumn.AddMasterScheduleColumnRow(Guid.NewGuid(), schedule, staffID, stamp, resource, staffID, stamp, Nothing)
        ' The appointment stores the resource's Resource_Id as text. Its Subject includes the
        ' offset, such as "Visit -1", and the tests find appointments by that Subject.
        ds.Appointment.AddAppointmentRow(Guid.NewGuid(), Nothing, CStr(resource.Resource_Id), "CERT", "WIC1", "Visit " & offset, False, False, False, Nothing, Nothing, 1, 1, Nothing, "SCHD", Nothing, staffID, Nothing, Nothing, Nothing, Nothing, Nothing, staffID, stamp, staffID, stamp, clinicID, Day(offset).AddHours(-3), Day(offset).AddHours(-2), Nothing)
        ' Stores DBNull in BFam_ID of the row just added, replacing whatever value the add call
        ' put there.
        ds.Appointment(ds.Appointment.Count - 1).SetBFam_IDNull()
    End Sub

    ''' <summary>Saves, for one clinic, a resource in use and a spare one, then schedules dated last week, yesterday
    ''' and next week, each with a column on the resource in use and an appointment, and one history row.</summary>
    Private Function SaveClinic(clinicID As Guid) As MasterScheduleDataSet
        Dim ds As New MasterScheduleDataSet()
        ' UsageCnt is saved as 0; the loaded value is counted from stored schedules, as the fill
        ' tests show.
        Dim resource = ds.ScheduleResource.AddScheduleResourceRow(Guid.NewGuid(), "Room A", staffID, "CERT", "ENGL", staffID, stamp, staffID, stamp, clinicID, 0)
        ds.ScheduleResource.AddScheduleResourceRow(Guid.NewGuid(), "Room B", staffID, Nothing, Nothing, staffID, stamp, staffID, stamp, clinicID, 0)
        ' Resources are saved before any appointment copies their Resource_Id, so each appointment
        ' gets the value the saved row holds.
        ds.SaveMasterScheduleDataSet()
        ' The offsets -7, -1 and 7 give one schedule before yesterday, one on yesterday and one
        ' next week, which the two fills split differently.
        For Each offset In {-7, -1, 7}
            AddSchedule(ds, clinicID, resource, offset)
        Next
        ds.MasterScheduleUpdateHistory.AddMasterScheduleUpdateHistoryRow(Guid.NewGuid(), clinicID, staffID, stamp)
        ds.SaveMasterScheduleDataSet()
        Return ds
    End Function

    Private Shared Function Days(schedules As IEnumerable(Of MasterScheduleDataSet.MasterScheduleRow)) As Integer()
        ' Converts each schedule date to whole days from today; for example, yesterday's noon
        ' gives -1.
        Return schedules.Select(Function(row) CInt((row.MasterScheduleDt.Date - Date.Today).TotalDays)).ToArray()
    End Function

    <Fact>
    Public Sub FillMasterScheduleDataByClinicIdLoadsTheClinicFromYesterdayOn()
        Dim clinicID = Guid.NewGuid()
        Dim saved = SaveClinic(clinicID)
        ' The second clinic's rows force the fill to filter by clinic ID.
        SaveClinic(Guid.NewGuid())

        Dim ds As New MasterScheduleDataSet()
        ds.FillMasterScheduleDataByClinicId(clinicID)

        ' The -7 schedule is left out, so loading starts at yesterday, and the rows must come back
        ' in date order.
        Assert.Equal({-1, 7}, Days(ds.MasterSchedule))
        Assert.Equal(saved.MasterSchedule.FindById(ds.MasterSchedule(0).Id).ItemArray, ds.MasterSchedule(0).ItemArray)
        ' Requires exactly one loaded column per loaded schedule, with no stray columns.
        Assert.Equal(ds.MasterSchedule.Select(Function(row) row.Id).OrderBy(Function(id) id), ds.MasterScheduleColumn.Select(Function(row) row.MS_Id).OrderBy(Function(id) id))
        ' The columns were saved with Nothing as text, so the loaded "Room A" comes from the
        ' resource each column points at.
        Assert.All(ds.MasterScheduleColumn, Sub(column) Assert.Equal("Room A", column.DisplayText))
        Assert.Equal({"Visit -1", "Visit 7"}, ds.Appointment.Select(Function(row) row.Subject).OrderBy(Function(text) text))
        Assert.Equal(saved.Appointment.Single(Function(row) row.Subject = "Visit 7").ItemArray, ds.Appointment.Single(Function(row) row.Subject = "Visit 7").ItemArray)
        Assert.Equal({"Room A", "Room B"}, ds.ScheduleResource.Select(Function(row) row.DisplayText))
        ' 2 counts the -7 and -1 schedules on Room A, and the future schedule is not counted. Room
        ' B has no schedules.
        Assert.Equal(2, ds.ScheduleResource(0).UsageCnt)
        Assert.Equal(0, ds.ScheduleResource(1).UsageCnt)
        Assert.Equal(clinicID, ds.MasterScheduleUpdateHistory.Single().Cln_ID)
    End Sub

    <Fact>
    Public Sub FillMasterScheduleDataByClinicIdAndDateRangeLoadsWhatLiesBetweenTheDates()
        Dim clinicID = Guid.NewGuid()
        SaveClinic(clinicID)
        SaveClinic(Guid.NewGuid())

        Dim ds As New MasterScheduleDataSet()
        ' The range from 8 days ago to today covers -7 and -1 and excludes next week's +7.
        ds.FillMasterScheduleDataByClinicIdAndDateRange(clinicID, Date.Today.AddDays(-8), Date.Today)

        Assert.Equal({-7, -1}, Days(ds.MasterSchedule.OrderBy(Function(row) row.MasterScheduleDt)))
        Assert.Equal(ds.MasterSchedule.Select(Function(row) row.Id).OrderBy(Function(id) id), ds.MasterScheduleColumn.Select(Function(row) row.MS_Id).OrderBy(Function(id) id))
        Assert.Equal({"Visit -1", "Visit -7"}, ds.Appointment.Select(Function(row) row.Subject).OrderBy(Function(text) text))
        ' Resources and history are not cut by the date range: both resources and the clinic's
        ' single history row still load.
        Assert.Equal(2, ds.ScheduleResource.Count)
        Assert.Equal(1, ds.MasterScheduleUpdateHistory.Count)
    End Sub

    <Fact>
    Public Sub SaveMasterScheduleDataSetWritesAdditionsChangesAndDeletions()
        Dim clinicID = Guid.NewGuid()
        SaveClinic(clinicID)
        Dim ds As New MasterScheduleDataSet()
        ds.FillMasterScheduleDataByClinicId(clinicID)

        ' The two loaded schedules sit at noon yesterday and a week ahead, so comparing with now
        ' tells them apart.
        Dim yesterday = ds.MasterSchedule.First(Function(row) row.MasterScheduleDt < DateTimeOffset.Now)
        Dim nextWeek = ds.MasterSchedule.First(Function(row) row.MasterScheduleDt > DateTimeOffset.Now)
        nextWeek.HolidayName = "Holiday"
        ds.Appointment.First(Function(row) row.Subject = "Visit 7").Subject = "Moved"
        ds.Appointment.First(Function(row) row.Subject = "Visit -1").Delete()
        ' Yesterday's single column is deleted explicitly along with the schedule, so the save
        ' must write both deletions.
        yesterday.GetMasterScheduleColumnRows().Single().Delete()
        yesterday.Delete()
        ds.ScheduleResource.First(Function(row) row.DisplayText = "Room B").Delete()
        ds.ScheduleResource.First(Function(row) row.DisplayText = "Room A").DisplayText = "Room A1"
        Dim added = ds.ScheduleResource.AddScheduleResourceRow(Guid.NewGuid(), "Room C", staffID, Nothing, Nothing, staffID, stamp, staffID, stamp, clinicID, 0)
        ' ScheduleResource(0) is the resource just renamed Room A1, and the new schedule is two
        ' days ahead.
        AddSchedule(ds, clinicID, ds.ScheduleResource(0), 2)
        ds.MasterScheduleUpdateHistory.AddMasterScheduleUpdateHistoryRow(Guid.NewGuid(), clinicID, staffID, stamp.AddDays(1))
        ' This one save writes additions, updates and deletions across all five tables.
        ds.SaveMasterScheduleDataSet()

        Dim loaded As New MasterScheduleDataSet()
        loaded.FillMasterScheduleDataByClinicId(clinicID)

        ' Yesterday's schedule is gone and the +2 one is new, while -7 stays outside the
        ' from-yesterday fill.
        Assert.Equal({2, 7}, Days(loaded.MasterSchedule))
        Assert.Equal("Holiday", loaded.MasterSchedule.FindById(nextWeek.Id).HolidayName)
        Assert.Equal(2, loaded.MasterScheduleColumn.Count)
        ' Both remaining columns show the renamed text, confirming that a column's text follows
        ' its resource.
        Assert.All(loaded.MasterScheduleColumn, Sub(column) Assert.Equal("Room A1", column.DisplayText))
        Assert.Equal({"Moved", "Visit 2"}, loaded.Appointment.Select(Function(row) row.Subject).OrderBy(Function(text) text))
        Assert.Equal({"Room A1", "Room C"}, loaded.ScheduleResource.Select(Function(row) row.DisplayText))
        ' After the save, the added row holds the same Resource_Id as the stored row, and that
        ' value differs from Room A1's.
        Assert.Equal(loaded.ScheduleResource.FindByID(added.ID).Resource_Id, added.Resource_Id)
        Assert.NotEqual(loaded.ScheduleResource(0).Resource_Id, added.Resource_Id)
        Assert.Equal(2, loaded.MasterScheduleUpdateHistory.Count)
    End Sub

    <Fact>
    Public Sub SaveMasterScheduleDataSetSavesANewResourceBeforeTheColumnOnIt()
        Dim clinicID = Guid.NewGuid()
        SaveClinic(clinicID)
        Dim ds As New MasterScheduleDataSet()
        ds.FillMasterScheduleDataByClinicId(clinicID)
        Dim added = ds.ScheduleResource.AddScheduleResourceRow(Guid.NewGuid(), "Room C", staffID, Nothing, Nothing, staffID, stamp, staffID, stamp, clinicID, 0)
        AddSchedule(ds, clinicID, added, 3)
        ' The new resource and a column on it go out in one save, which must store the resource
        ' before the column that refers to it.
        ds.SaveMasterScheduleDataSet()

        Dim loaded As New MasterScheduleDataSet()
        loaded.FillMasterScheduleDataByClinicId(clinicID)

        ' Two Room A columns come from the -1 and +7 schedules, and one Room C column comes from
        ' the +3 schedule.
        Assert.Equal({"Room A", "Room A", "Room C"}, loaded.MasterScheduleColumn.Select(Function(row) row.DisplayText).OrderBy(Function(text) text))
    End Sub

    <Fact>
    Public Sub ScheduleResourceGetDataByClinicIDCountsUsageBeforeToday()
        Dim clinicID = Guid.NewGuid()
        SaveClinic(clinicID)

        Dim resources = New ScheduleResourceTableAdapter().GetDataByClinicID(clinicID)

        Assert.Equal({"Room A", "Room B"}, resources.Select(Function(row) row.DisplayText))
        ' Only the -7 and -1 schedules count; the +7 one lies after today.
        Assert.Equal(2, resources(0).UsageCnt)
        Assert.Equal(0, resources(1).UsageCnt)
        ' Room B was saved with Nothing as its appointment type, which loads as DBNull.
        Assert.True(resources(1).IsAppointmentTypeCdNull())
        Assert.Equal("ENGL", resources(0).SpokenLanguageCd)
    End Sub

    <Fact>
    Public Sub UpdateHistoryAdapterInsertsUpdatesAndDeletesOneRecord()
        Dim adapter As New MasterScheduleUpdateHistoryTableAdapter()
        Dim clinicID = Guid.NewGuid()
        Dim id = Guid.NewGuid()
        Dim otherStaff = Guid.NewGuid()
        Dim history As New MasterScheduleDataSet.MasterScheduleUpdateHistoryDataTable()

        Assert.Equal(1, adapter.Insert(id, clinicID, staffID, stamp))
        ' Inserting the same id a second time fails in the database itself, not in a DataSet
        ' constraint.
        Assert.Throws(Of SqlException)(Function() adapter.Insert(id, clinicID, staffID, stamp))
        ' Update takes the new values followed by the original values, and exactly one stored row
        ' must match those originals.
        Assert.Equal(1, adapter.Update(id, clinicID, otherStaff, stamp.AddHours(1), id, clinicID, staffID, stamp))
        adapter.FillByClinicID(history, clinicID)
        Assert.Equal(otherStaff, history.Single().ModifyStfpID)
        Assert.Equal(stamp.AddHours(1), history.Single().ModifyDt)

        ' Delete matches on all four original values. The pre-update staff and stamp match
        ' nothing, so 0 rows go, while the updated values remove the 1 row.
        Assert.Equal(0, adapter.Delete(id, clinicID, staffID, stamp))
        Assert.Equal(1, adapter.Delete(id, clinicID, otherStaff, stamp.AddHours(1)))
        ' The refilled table ends up empty, so the fill clears the table instead of appending to
        ' it.
        adapter.FillByClinicID(history, clinicID)
        Assert.Empty(history)
    End Sub

    <Fact>
    Public Sub AppointmentDateRangeWithoutADateRaisesArgumentNullException()
        Dim adapter As New AppointmentTableAdapter()
        Dim table As New MasterScheduleDataSet.AppointmentDataTable()
        ' A missing StartDate is rejected with an ArgumentNullException that names StartDate.
        Dim ex = Assert.Throws(Of ArgumentNullException)(Function() adapter.FillByClinicIDAndDateRange(table, Guid.NewGuid(), Nothing, CStr(Date.Today)))
        Assert.Equal("StartDate", ex.ParamName)
        ' A missing end date is rejected the same way through the GetData form.
        Assert.Throws(Of ArgumentNullException)(Function() adapter.GetDataByClinicIDAndDateRange(Guid.NewGuid(), CStr(Date.Today), Nothing))
    End Sub

End Class
