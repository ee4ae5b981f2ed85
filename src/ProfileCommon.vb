' The profile class that an ASP.NET web site makes from web.config; the designer's Profile property returns it.
Public Class ProfileCommon
    Inherits System.Web.Profile.ProfileBase
End Class
