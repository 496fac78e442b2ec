''' <summary>
''' Settings and helpers shared by every data class.
''' </summary>
Public Class DatabaseUtilities

    ''' <summary>
    ''' The connection string every data method opens. The caller sets it once before the first call.
    ''' </summary>
    Public Shared Property ConnectionString() As String = String.Empty

    ''' <summary>
    ''' True for an unset Date and for the 1900-01-01 "no date" value that the constructors set and
    ''' Load returns for NULL; such a date is saved as NULL.
    ''' </summary>
    Public Shared Function DateIsNullOrEmpty(ByVal value As Date) As Boolean
        Return value = Date.MinValue OrElse value = New Date(1900, 1, 1)
    End Function

End Class
