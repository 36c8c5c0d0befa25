''' <summary>
''' Dialog whose Log list shows stdout.txt lines after a failed launch.
''' </summary>
Public Class ErLog
End Class
