' Mobile landing page whose link-button click handlers either redirect to one of two login pages
' or restyle a third button.
Imports System.Web.SessionState

Partial Public Class mobile_default
    Inherits System.Web.UI.Page
    Implements IRequiresSessionState

    Protected Sub lbtnObsalia_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Response.Redirect("~/mobile/obsalia/login.aspx")
    End Sub


    Protected Sub lbtnCydeTec_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Response.Redirect("~/mobile/cydetec/login.aspx")
    End Sub


    Protected Sub lbtnDalvevio_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' No redirect here: the click only swaps this button's CSS class, which shows on the
        ' re-rendered page.
        lbtnDalvevio.CssClass = "unilogoSoon"
    End Sub
End Class
