''' <summary>
''' The report window that every report handler fills through Viewer1 before it shows it.
''' </summary>
Public Class frmreports

End Class
