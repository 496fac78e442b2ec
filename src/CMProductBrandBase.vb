''' <summary>
''' Gives derived classes one shared log4net logger named for CMProductBrandBase.
''' </summary>
Public MustInherit Class CMProductBrandBase

#Region " Member Variables "
    Protected Shared ReadOnly log As log4net.ILog = log4net.LogManager.GetLogger(GetType(CMProductBrandBase))
#End Region

End Class
