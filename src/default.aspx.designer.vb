Partial Public Class mobile_default

    '''<summary>
    '''lbtnObsalia control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbtnObsalia As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''lbtnCydeTec control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbtnCydeTec As Global.System.Web.UI.WebControls.LinkButton

    '''<summary>
    '''lbtnDalvevio control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbtnDalvevio As Global.System.Web.UI.WebControls.LinkButton
End Class
