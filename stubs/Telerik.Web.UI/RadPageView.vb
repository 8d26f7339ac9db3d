' Stand-in for Telerik.Web.UI's RadPageView, which no registry here serves: one tab's content,
' rendered by System.Web's own Panel.
Public Class RadPageView
    Inherits Panel
End Class
