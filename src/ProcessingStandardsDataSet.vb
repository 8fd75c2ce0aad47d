Partial Class ProcessingStandardsDataSet

End Class
