''' <summary>
''' The communication log window. AuxModule.ReportLine appends every line to txtLogBox.
''' </summary>
Public Class LogForm

End Class
