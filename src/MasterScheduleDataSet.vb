' Adds members to the typed schedule dataset and its two nested table classes through partial
' class declarations.
Partial Class MasterScheduleDataSet

    Partial Class MasterScheduleDataTable

    End Class

    Partial Class MasterScheduleColumnDataTable

        ''' <summary>
        ''' The Handles clause subscribes this method to the table's own row-changing event, which
        ''' is raised before each row change takes effect.
        ''' </summary>
        Private Sub MasterScheduleColumnDataTable_MasterScheduleColumnRowChanging(sender As System.Object, e As MasterScheduleColumnRowChangeEvent) Handles Me.MasterScheduleColumnRowChanging

        End Sub
    End Class

End Class
