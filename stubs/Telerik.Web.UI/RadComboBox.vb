' Stand-in for Telerik.Web.UI's RadComboBox, which no registry here serves: a list of items whose
' posted choice System.Web's own DropDownList keeps.
Public Class RadComboBox
    Inherits DropDownList
End Class
