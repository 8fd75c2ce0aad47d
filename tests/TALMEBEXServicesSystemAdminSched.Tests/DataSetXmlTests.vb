''' <summary>
''' Checks the typed MasterScheduleDataSet in memory, with no database. NewFilledDataSet builds one
''' linked row per table and round-trips the set through WriteXml/ReadXml and through XmlSerializer.
''' AssertSameRows then compares the copy with the source table by table and row by row. The last
''' two tests check the typed row events and that duplicate primary keys are refused. xUnit builds a
''' new instance for each test, so every test gets fresh clinic and staff IDs.
''' </summary>
Public Class DataSetXmlTests

    Private ReadOnly clinicID As Guid = Guid.NewGuid()
    Private ReadOnly staffID As Guid = Guid.NewGuid()
    Private ReadOnly stamp As New Date(2026, 12, 14, 9, 30, 0)

    Private Function NewFilledDataSet() As MasterScheduleDataSet
        Dim ds As New MasterScheduleDataSet()
        ' Sets the schedule date at midnight with a -05:00 offset. The start and end times are 8
        ' and 17 hours later, 08:00 and 17:00 that day, and the appointment runs 09:00 to 10:00.
        Dim day As New DateTimeOffset(2026, 12, 15, 0, 0, 0, TimeSpan.FromHours(-5))
        Dim schedule = ds.MasterSchedule.AddMasterScheduleRow(Guid.NewGuid(), clinicID, "Snow", "Winter", staffID, stamp, staffID, stamp, day, day.AddHours(8), day.AddHours(17))
        Dim resource = ds.ScheduleResource.AddScheduleResourceRow(Guid.NewGuid(), "Room 1", staffID, "CERT", "ENG", staffID, stamp, staffID, stamp, clinicID, 3)
        ' Passing the schedule and resource row objects, not their IDs, sets the two parent
        ' relations that the first test later checks with Assert.Same.
        ds.MasterScheduleColumn.AddMasterScheduleColumnRow(Guid.NewGuid(), schedule, staffID, stamp, resource, staffID, stamp, "Room 1")
        ds.Appointment.AddAppointmentRow(Guid.NewGuid(), Guid.NewGuid(), "R1", "CERT", "WIC", "Visit", True, False, True, "PS1", "note", 2, 3, "busy", "SCH", "moved", staffID, Guid.NewGuid(), Guid.NewGuid(), "OK", "5551234567", "yes", staffID, stamp, staffID, stamp, clinicID, day.AddHours(9), day.AddHours(10), day)
        ds.MasterScheduleUpdateHistory.AddMasterScheduleUpdateHistoryRow(Guid.NewGuid(), clinicID, staffID, stamp)
        ' Marks every row Unchanged, so later adds are checked against committed rows and the XML
        ' holds plain current values.
        ds.AcceptChanges()
        Return ds
    End Function

    ''' <summary>
    ''' Walks only the tables of expected, matches them by name, and pairs rows by position, so the
    ''' copy must keep the source's row order. ItemArray equality compares every column, and
    ''' DateTimeOffset values count as equal when they name the same instant.
    ''' </summary>
    Private Shared Sub AssertSameRows(expected As DataSet, actual As DataSet)
        For Each table As DataTable In expected.Tables
            Dim other = actual.Tables(table.TableName)
            Assert.Equal(table.Rows.Count, other.Rows.Count)
            For i = 0 To table.Rows.Count - 1
                Assert.Equal(table.Rows(i).ItemArray, other.Rows(i).ItemArray)
            Next
        Next
    End Sub

    <Fact>
    Public Sub WriteXmlAndReadXmlKeepRowsValuesAndRelations()
        Dim ds = NewFilledDataSet()
        Dim writer As New StringWriter()
        ' WriteSchema puts the schema in the XML ahead of the data that ReadXml loads into the
        ' copy's existing typed tables.
        ds.WriteXml(writer, XmlWriteMode.WriteSchema)

        Dim copy As New MasterScheduleDataSet()
        copy.ReadXml(New StringReader(writer.ToString()))

        AssertSameRows(ds, copy)
        ' FindById goes through the primary-key index, so the lookup succeeds only if the key was
        ' rebuilt in the copy.
        Dim history = copy.MasterScheduleUpdateHistory.FindById(ds.MasterScheduleUpdateHistory(0).Id)
        Assert.Equal(clinicID, history.Cln_ID)
        Assert.Equal(stamp, history.ModifyDt)
        Dim column = copy.MasterScheduleColumn(0)
        ' Assert.Same requires the parent accessors to return the copy's own row objects, which
        ' shows the relations were re-linked after reading.
        Assert.Same(copy.MasterSchedule(0), column.MasterScheduleRow)
        Assert.Same(copy.ScheduleResource(0), column.ScheduleResourceRow)
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTripsTheTypedDataSet()
        Dim ds = NewFilledDataSet()
        ' DataSet implements IXmlSerializable, so XmlSerializer hands schema and data writing to
        ' the set itself.
        Dim serializer As New XmlSerializer(GetType(MasterScheduleDataSet))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)

        Dim copy = CType(serializer.Deserialize(New StringReader(writer.ToString())), MasterScheduleDataSet)

        AssertSameRows(ds, copy)
        Assert.Equal(ds.MasterScheduleUpdateHistory(0).ModifyStfpID, copy.MasterScheduleUpdateHistory(0).ModifyStfpID)
    End Sub

    <Fact>
    Public Sub RowEventsCarryTheTypedRowAndAction()
        Dim ds As New MasterScheduleDataSet()
        Dim seen As New List(Of String)
        ' RowChanged fires after the add with Action Add, and the handler reads the typed row's
        ' Cln_ID.
        AddHandler ds.MasterScheduleUpdateHistory.MasterScheduleUpdateHistoryRowChanged,
            Sub(sender, e) seen.Add(e.Action.ToString() & " " & e.Row.Cln_ID.ToString())
        AddHandler ds.MasterScheduleUpdateHistory.MasterScheduleUpdateHistoryRowDeleting,
            Sub(sender, e) seen.Add(e.Action.ToString())

        Dim row = ds.MasterScheduleUpdateHistory.AddMasterScheduleUpdateHistoryRow(Guid.NewGuid(), clinicID, staffID, stamp)
        row.Delete()

        ' Exactly two entries are expected, so deleting the just-added row must not raise a second
        ' RowChanged.
        Assert.Equal({"Add " & clinicID.ToString(), "Delete"}, seen)
    End Sub

    <Fact>
    Public Sub ADuplicateIdRaisesConstraintException()
        Dim ds = NewFilledDataSet()
        Dim id = ds.MasterScheduleUpdateHistory(0).Id
        ' Id is the primary key, so adding a row with an existing Id throws when the add runs, not
        ' later at save.
        Assert.Throws(Of ConstraintException)(Sub() ds.MasterScheduleUpdateHistory.AddMasterScheduleUpdateHistoryRow(id, clinicID, staffID, stamp))
        ' The other fields are Nothing here, which leaves the Id clash as the only cause of the
        ' throw.
        Assert.Throws(Of ConstraintException)(Sub() ds.MasterSchedule.AddMasterScheduleRow(ds.MasterSchedule(0).Id, clinicID, Nothing, Nothing, staffID, stamp, staffID, stamp, Nothing, Nothing, Nothing))
    End Sub

End Class
