Option Strict On
Option Explicit On


Partial Public Class passwords_templates_edit

    '''<summary>
    '''CustomizeFieldsPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CustomizeFieldsPage As Global.Telerik.Web.UI.RadPageView

End Class
