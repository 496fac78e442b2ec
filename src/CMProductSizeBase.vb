''' <summary>
''' Gives derived classes one shared log4net logger named for CMProductSizeBase.
''' </summary>
Public MustInherit Class CMProductSizeBase

#Region " Member Variables "
    Protected Shared ReadOnly log As log4net.ILog = log4net.LogManager.GetLogger(GetType(CMProductSizeBase))
#End Region

End Class
