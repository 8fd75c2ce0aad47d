Partial Class TemplateDataset
    Partial Public Class TemplateScheduleDataTable

    End Class

    Partial Public Class TemplateAppointmentDataTable

    End Class

    Partial Public Class TemplateScheduleColumnDataTable

    End Class

End Class
