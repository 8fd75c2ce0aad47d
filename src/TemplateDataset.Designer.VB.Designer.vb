Partial Class TemplateDataset


    Public Sub FillTemplateByClinicID(ByVal clinicID As Guid)


        Dim TemplateScheduleTA As New TemplateDataSetTableAdapters.TemplateScheduleTableAdapter
        Dim TemplateScheduleColumnTA As New TemplateDataSetTableAdapters.TemplateScheduleColumnTableAdapter
        Dim TemplateAppointmentTA As New TemplateDataSetTableAdapters.TemplateAppointmentTableAdapter

        TemplateScheduleTA.FillByClinicID(Me.TemplateSchedule, clinicID)
        TemplateScheduleColumnTA.FillByClinicID(Me.TemplateScheduleColumn, clinicID)
        TemplateAppointmentTA.FillByClinicID(Me.TemplateAppointment, clinicID)

    End Sub

    Public Sub FillTemplateByTemplateID(ByVal templateID As Guid)

        Dim TemplateScheduleTA As New TemplateDataSetTableAdapters.TemplateScheduleTableAdapter
        Dim TemplateScheduleColumnTA As New TemplateDataSetTableAdapters.TemplateScheduleColumnTableAdapter
        Dim TemplateAppointmentTA As New TemplateDataSetTableAdapters.TemplateAppointmentTableAdapter


        TemplateScheduleTA.FillByTemplateID(Me.TemplateSchedule, templateID)
        TemplateScheduleColumnTA.FillByTemplateID(Me.TemplateScheduleColumn, templateID)
        TemplateAppointmentTA.FillByTemplateID(Me.TemplateAppointment, templateID)

    End Sub

    Public Overridable Sub SaveTemplateDataSet()

        Dim TemplateScheduleTA As New TemplateDataSetTableAdapters.TemplateScheduleTableAdapter
        Dim TemplateAppointmentTA As New TemplateDataSetTableAdapters.TemplateAppointmentTableAdapter
        Dim TemplateScheduleColumnTA As New TemplateDataSetTableAdapters.TemplateScheduleColumnTableAdapter

        'Child Rows
        Dim dr As DataRow() = TemplateAppointment.Select(Nothing, Nothing, DataViewRowState.Deleted)
        TemplateAppointmentTA.Update(dr)
        dr = TemplateScheduleColumn.Select(Nothing, Nothing, DataViewRowState.Deleted)
        TemplateScheduleColumnTA.Update(dr)

        'Parent Row
        dr = TemplateSchedule.Select(Nothing, Nothing, DataViewRowState.Deleted)
        TemplateScheduleTA.Update(dr)

        'Parent Rows
        dr = TemplateSchedule.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        TemplateScheduleTA.Update(dr)
        dr = TemplateScheduleColumn.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        TemplateScheduleColumnTA.Update(dr)
        'Child Rows
        dr = TemplateAppointment.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        TemplateAppointmentTA.Update(dr)
    End Sub

End Class
