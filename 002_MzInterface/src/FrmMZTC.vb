''' <summary>
''' Facility code and slip title of the outpatient pooled-settlement screen; FrmPrintMZTC reads them.
''' </summary>
Public Class FrmMZTC
    Public Shared strYLJGBM As String
    Public Shared strBT As String
End Class
