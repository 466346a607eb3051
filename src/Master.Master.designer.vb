Option Strict On
Option Explicit On


Partial Public Class Master

    '''<summary>
    '''MENU control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents MENU As Global.System.Web.UI.WebControls.ContentPlaceHolder

    '''<summary>
    '''BREADCRUMB control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents BREADCRUMB As Global.System.Web.UI.WebControls.ContentPlaceHolder

    '''<summary>
    '''CONTENT control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents CONTENT As Global.System.Web.UI.WebControls.ContentPlaceHolder

    '''<summary>
    '''ABOVEFOOTER control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ABOVEFOOTER As Global.System.Web.UI.WebControls.ContentPlaceHolder
End Class
