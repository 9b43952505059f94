''' <summary>
''' Names the job grid columns for ClassHelper.GetColumnKey, e.g. Function(e) e.jobVehicle.
''' </summary>
Friend Class JobDetails
    Public Property jobJobNumber As Integer
    Public Property jobVehicle As String
End Class
