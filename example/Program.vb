' Saves a schedule for tomorrow with one appointment for a new clinic, then loads the clinic back.
Module Program

    Sub Main()
        Dim clinicID = Guid.NewGuid()
        Dim staffID = Guid.NewGuid()
        ' Date.Today has local kind, so the offset is the machine's local offset at tomorrow's
        ' midnight, and the hours added below count from that midnight: 8 gives 08:00 on a day
        ' without a clock change.
        Dim tomorrow = New DateTimeOffset(Date.Today.AddDays(1))

        Dim schedules As New MasterScheduleDataSet()
        Dim schedule = schedules.MasterSchedule.AddMasterScheduleRow(Guid.NewGuid(), clinicID, Nothing, Nothing, staffID, Now, staffID, Now, tomorrow, tomorrow.AddHours(8), tomorrow.AddHours(17))
        schedules.Appointment.AddAppointmentRow(Guid.NewGuid(), Guid.NewGuid(), "1", "CERT", "CERT", "Certification", False, False, False, Nothing, Nothing, 1, 1, Nothing, "SCHD", Nothing, staffID, Guid.Empty, Guid.Empty, Nothing, Nothing, Nothing, staffID, Now, staffID, Now, clinicID, tomorrow.AddHours(9), tomorrow.AddHours(9.5), Nothing)
        ' Nothing built above is written until here, so this save must come before the second data
        ' set is filled.
        schedules.SaveMasterScheduleDataSet()

        Dim loaded As New MasterScheduleDataSet()
        ' A fresh data set is filled by this run's new clinic ID, so every row printed below has
        ' come back through the save and the fill, not from the rows built above.
        loaded.FillMasterScheduleDataByClinicId(clinicID)
        For Each row In loaded.MasterSchedule
            Console.WriteLine("Schedule {0:yyyy-MM-dd}: open {1:HH:mm} to {2:HH:mm}", row.MasterScheduleDt, row.OpenTime, row.CloseTime)
        Next
        For Each row In loaded.Appointment
            Console.WriteLine("Appointment {0:yyyy-MM-dd HH:mm}-{1:HH:mm}: {2}", row.StartTime, row.EndTime, row.Subject)
        Next
    End Sub

End Module
