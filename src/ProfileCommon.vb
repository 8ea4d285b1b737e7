' ASP.NET generates this class only for web-site projects; this compiled project holds it itself.
Public Class ProfileCommon
    Inherits System.Web.Profile.ProfileBase
End Class
