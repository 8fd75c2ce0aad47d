''' <summary>
''' Saves TemplateDataset rows to the shared "WIC database" and checks both fills, saving of edits
''' and deletions, and the concurrency check. SaveNewTemplate writes one template with two columns
''' and two appointments, all linked to the template row. Tests save a second template, for another
''' clinic or the same one, so each fill must pick rows by clinic or by template ID. The last test
''' needs the save to match on the values originally loaded, so a row changed by another save fails
''' to update.
''' </summary>
<Collection("WIC database")>
Public Class TemplateDatasetTests

    Private ReadOnly staffID As Guid = Guid.NewGuid()
    Private ReadOnly stamp As New Date(2026, 12, 1, 8, 15, 30, 120)
    ''' <summary>
    ''' The opening is 08:00 at -06:00, and the template runs nine hours to 17:00.
    ''' </summary>
    Private ReadOnly opening As New DateTimeOffset(2026, 12, 1, 8, 0, 0, TimeSpan.FromHours(-6))

    Private Function SaveNewTemplate(clinicID As Guid) As TemplateDataset
        Dim ds As New TemplateDataset()
        Dim template = ds.TemplateSchedule.AddTemplateScheduleRow(Guid.NewGuid(), clinicID, "Monday", Nothing, Nothing, staffID, stamp, staffID, stamp, opening, opening.AddHours(9))
        ' The columns take 1 and then 2; the template-ID test orders loaded columns by SR_ID to
        ' match this insertion order.
        ds.TemplateScheduleColumn.AddTemplateScheduleColumnRow(Guid.NewGuid(), template, 1, staffID, stamp, staffID, stamp)
        ds.TemplateScheduleColumn.AddTemplateScheduleColumnRow(Guid.NewGuid(), template, 2, staffID, stamp, staffID, stamp)
        ' The appointments run 08:00-08:30 and 09:00-10:00, in start-time order, which the
        ' template-ID test uses to line them up.
        ds.TemplateAppointment.AddTemplateAppointmentRow(Guid.NewGuid(), "1", clinicID, "CERT", "WIC1", "Certification", False, staffID, stamp, template, opening, opening.AddMinutes(30))
        ds.TemplateAppointment.AddTemplateAppointmentRow(Guid.NewGuid(), "2", clinicID, "EDUC", Nothing, "Class", True, staffID, stamp, template, opening.AddHours(1), opening.AddHours(2))
        ds.SaveTemplateDataSet()
        Return ds
    End Function

    <Fact>
    Public Sub FillTemplateByClinicIDLoadsTheSavedTemplateWhole()
        Dim clinicID = Guid.NewGuid()
        Dim saved = SaveNewTemplate(clinicID)
        ' The other clinic's template forces the fill to filter by clinic ID.
        SaveNewTemplate(Guid.NewGuid())

        Dim loaded As New TemplateDataset()
        loaded.FillTemplateByClinicID(clinicID)

        Dim template = loaded.TemplateSchedule.Single()
        Assert.Equal(saved.TemplateSchedule(0).ItemArray, template.ItemArray)
        Assert.Equal(saved.TemplateScheduleColumn.Select(Function(row) row.ID).OrderBy(Function(id) id), loaded.TemplateScheduleColumn.Select(Function(row) row.ID).OrderBy(Function(id) id))
        Assert.Equal(2, loaded.TemplateAppointment.Count)
        For Each appointment In saved.TemplateAppointment
            Assert.Equal(appointment.ItemArray, loaded.TemplateAppointment.FindByID(appointment.ID).ItemArray)
        Next
        ' Both loaded appointments must be reachable from the loaded template through its
        ' relation.
        Assert.Equal(2, template.GetTemplateAppointmentRows().Length)
    End Sub

    <Fact>
    Public Sub FillTemplateByTemplateIDLoadsOneTemplateWithItsColumnsAndAppointments()
        Dim clinicID = Guid.NewGuid()
        SaveNewTemplate(clinicID)
        ' Two templates share the clinic, so only the template-ID fill can return just one.
        Dim saved = SaveNewTemplate(clinicID)

        Dim loaded As New TemplateDataset()
        loaded.FillTemplateByTemplateID(saved.TemplateSchedule(0).Id)

        Assert.Equal(saved.TemplateSchedule(0).ItemArray, loaded.TemplateSchedule.Single().ItemArray)
        Assert.Equal(saved.TemplateScheduleColumn.Select(Function(row) row.ItemArray), loaded.TemplateScheduleColumn.OrderBy(Function(row) row.SR_ID).Select(Function(row) row.ItemArray))
        Assert.Equal(saved.TemplateAppointment.Select(Function(row) row.ItemArray), loaded.TemplateAppointment.OrderBy(Function(row) row.StartTime).Select(Function(row) row.ItemArray))
    End Sub

    <Fact>
    Public Sub SaveTemplateDataSetWritesChangesAndDeletions()
        Dim clinicID = Guid.NewGuid()
        SaveNewTemplate(clinicID)
        Dim edited As New TemplateDataset()
        edited.FillTemplateByClinicID(clinicID)
        edited.TemplateSchedule(0).Name = "Tuesday"
        Dim removedID = edited.TemplateAppointment(0).ID
        ' The row is marked Deleted, and the save then removes it from the database.
        edited.TemplateAppointment(0).Delete()
        edited.SaveTemplateDataSet()

        Dim loaded As New TemplateDataset()
        loaded.FillTemplateByClinicID(clinicID)

        Assert.Equal("Tuesday", loaded.TemplateSchedule.Single().Name)
        Assert.Equal(1, loaded.TemplateAppointment.Count)
        ' FindByID returns Nothing when no loaded row has that key.
        Assert.Null(loaded.TemplateAppointment.FindByID(removedID))
    End Sub

    <Fact>
    Public Sub SavingATemplateChangedUnderneathRaisesDBConcurrencyException()
        Dim clinicID = Guid.NewGuid()
        SaveNewTemplate(clinicID)
        Dim first As New TemplateDataset()
        first.FillTemplateByClinicID(clinicID)
        Dim second As New TemplateDataset()
        ' Both sets hold the same stored row with the same original values.
        second.FillTemplateByClinicID(clinicID)

        first.TemplateSchedule(0).Name = "First"
        ' This save changes the stored row, so second's original values no longer match it.
        first.SaveTemplateDataSet()
        second.TemplateSchedule(0).Name = "Second"

        ' Second's update matches no row, and the save reports that as DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Sub() second.SaveTemplateDataSet())
    End Sub

End Class
