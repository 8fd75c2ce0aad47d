''' <summary>
''' Checks WICAppointmentDetailsDataSet against the shared "WIC database". The constructor inserts
''' code types and codes once per test run. SaveDurations then saves one appointment duration per
''' code for this instance's clinic. Fill is expected to return only durations whose code is an
''' active WIC appointment type, ordered by the code's description. Fill returns rows for all
''' clinics, so ClinicDurations keeps only this instance's clinic.
''' </summary>
<Collection("WIC database")>
Public Class WICAppointmentDetailsDataSetTests

    ''' <summary>
    ''' The flag is shared across instances, and xUnit builds one instance per test, so only the
    ''' first constructor inserts the codes.
    ''' </summary>
    Private Shared codesAdded As Boolean
    Private ReadOnly clinicID As Guid = Guid.NewGuid()
    Private ReadOnly staffID As Guid = Guid.NewGuid()
    Private ReadOnly stamp As New Date(2026, 12, 2, 7, 5, 0)

    Private Shared Sub Execute(sql As String, ParamArray values() As Object)
        Using connection As New SqlConnection(StandInFixture.ConnectionString), command As New SqlCommand(sql, connection)
            For i = 0 To values.Length - 1
                ' Values bind to @p0, @p1 and onward in argument order.
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The WIC appointment types ZETA and ALFA (active), GONE (inactive), and ENGL of another code type.</summary>
    Public Sub New()
        If codesAdded Then Return
        Dim appointmentTypes = Guid.NewGuid()
        Dim languages = Guid.NewGuid()
        Execute("INSERT INTO CodeType (ID, ShortDc) VALUES (@p0, @p1); INSERT INTO CodeType (ID, ShortDc) VALUES (@p2, @p3)", appointmentTypes, "WIC Appointment Type", languages, "Language")
        Const AddCode = "INSERT INTO Code (CT_ID, AssignedCd, Status, LongDc) VALUES (@p0, @p1, @p2, @p3)"
        Execute(AddCode, appointmentTypes, "ZETA", "A", "Zeta visit")
        Execute(AddCode, appointmentTypes, "ALFA", "A", "Alpha visit")
        Execute(AddCode, appointmentTypes, "GONE", "I", "Gone visit")
        ' ENGL is active but belongs to the Language code type, so its duration must not load as
        ' an appointment type.
        Execute(AddCode, languages, "ENGL", "A", "English")
        codesAdded = True
    End Sub

    Private Function SaveDurations() As WICAppointmentDetailsDataSet
        Dim ds As New WICAppointmentDetailsDataSet()
        For Each code In {"ZETA", "GONE", "ALFA", "ENGL"}
            ' Every code gets a 15-minute row, including GONE and ENGL, so Fill has rows to leave
            ' out.
            ds.AppointmentDuration.AddAppointmentDurationRow(Guid.NewGuid(), clinicID, code, code.ToLowerInvariant(), "15", staffID, stamp, staffID, stamp)
        Next
        ds.SaveWICAppointmentDetailsDataSet()
        Return ds
    End Function

    Private Function ClinicDurations(ds As WICAppointmentDetailsDataSet) As WICAppointmentDetailsDataSet.AppointmentDurationRow()
        Return ds.AppointmentDuration.Where(Function(row) row.Cln_ID = clinicID).ToArray()
    End Function

    <Fact>
    Public Sub FillLoadsActiveWICAppointmentTypesInDescriptionOrder()
        Dim saved = SaveDurations()

        Dim ds As New WICAppointmentDetailsDataSet()
        ds.Fill()

        Dim durations = ClinicDurations(ds)
        ' ALFA comes before ZETA because "Alpha visit" sorts before "Zeta visit", the reverse of
        ' the save order. GONE, being inactive, and ENGL, of another type, drop out.
        Assert.Equal({"ALFA", "ZETA"}, durations.Select(Function(row) row.AppointmentTypeCd))
        Assert.Equal(saved.AppointmentDuration.Single(Function(row) row.AppointmentTypeCd = "ALFA").ItemArray, durations(0).ItemArray)
    End Sub

    <Fact>
    Public Sub SaveWritesEditsAndDeletions()
        SaveDurations()
        Dim ds As New WICAppointmentDetailsDataSet()
        ds.Fill()
        Dim durations = ClinicDurations(ds)
        ' Fill's order makes index 0 ALFA and index 1 ZETA.
        durations(0).ExpectedDurationCd = "45"
        durations(0).ModifyDt = stamp.AddMinutes(1)
        durations(1).Delete()
        ds.SaveWICAppointmentDetailsDataSet()

        Dim loaded As New WICAppointmentDetailsDataSet()
        loaded.Fill()

        Dim remaining = ClinicDurations(loaded).Single()
        Assert.Equal("ALFA", remaining.AppointmentTypeCd)
        Assert.Equal("45", remaining.ExpectedDurationCd)
        ' The ModifyDt set by the test is stored as given.
        Assert.Equal(stamp.AddMinutes(1), remaining.ModifyDt)
    End Sub

End Class
