''' <summary>
''' The member record; all its work is in CMMemberBase.
''' </summary>
Public Class CMMember
    Inherits CMMemberBase

End Class
