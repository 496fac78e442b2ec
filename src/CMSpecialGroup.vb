''' <summary>
''' The special group record; all its work is in CMSpecialGroupBase.
''' </summary>
Public Class CMSpecialGroup
    Inherits CMSpecialGroupBase

End Class
