Option Strict Off
Option Explicit On

Partial Public Class tdsVATSystem
    Partial Class VATSystemDataTable

    End Class

End Class
