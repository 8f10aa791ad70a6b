''' <summary>
''' The design-time data type that the designers' ObjectDataSource names; each report's
''' SetToReport replaces it with the report's own data.
''' </summary>
Public Class C062
End Class
