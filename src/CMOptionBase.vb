''' <summary>
''' Gives derived classes one shared log4net logger named for CMOptionBase.
''' </summary>
Public MustInherit Class CMOptionBase

#Region " Member Variables "
    Protected Shared ReadOnly log As log4net.ILog = log4net.LogManager.GetLogger(GetType(CMOptionBase))
#End Region

End Class
