''' <summary>
''' Number base helper held by MainForm, DVBLOCKClass and HDMODClass; none of its members is called.
''' </summary>
Public Class AnyNumBase
End Class
