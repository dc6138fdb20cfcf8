' Stand-in for the hospital system's sign-in page (~/Login.aspx), which belongs to the larger
' system and is not part of this project. It checks no password: it takes a user id, keeps it in
' the session under "UserID", where GenFunction.CheckSession looks for it, and returns to ReturnUrl.
Imports System.Web
Imports System.Web.SessionState

Public Class LoginStub
    Implements IHttpHandler, IRequiresSessionState

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(ByVal context As HttpContext) Implements IHttpHandler.ProcessRequest
        If context.Request.HttpMethod = "POST" AndAlso context.Request.Form("UserID") <> "" Then
            context.Session("UserID") = context.Request.Form("UserID")
            context.Response.Redirect(If(context.Request.QueryString("ReturnUrl"), "~/Laundry/VendorIssueReturnRegister.aspx"), False)
            Return
        End If
        context.Response.ContentType = "text/html"
        context.Response.Write("<html><head><title>Sign in</title></head><body><form method=""post"">" &
                               "<input name=""UserID"" placeholder=""User id"" autofocus /> <input type=""submit"" value=""Sign in"" />" &
                               "</form></body></html>")
    End Sub

End Class
