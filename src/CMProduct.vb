''' <summary>
''' The product record; all its work is in CMProductBase.
''' </summary>
Public Class CMProduct
    Inherits CMProductBase

End Class
