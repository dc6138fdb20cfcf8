Imports System.IO
Imports System.Web
Imports System.Web.Hosting

''' <summary>
''' General functions shared by the laundry pages: the sign-in check and the error log.
''' </summary>
Public Class GenFunction

    ''' <summary>
    ''' Sends the request to the sign-in page, with a return URL, when the session holds no
    ''' signed-in user id.
    ''' </summary>
    Public Sub CheckSession()
        Dim objContext As HttpContext = HttpContext.Current
        If IsNothing(objContext.Session("UserID")) = True Then
            objContext.Response.Redirect("~/Login.aspx?ReturnUrl=" & HttpUtility.UrlEncode(objContext.Request.RawUrl), True)
        End If
    End Sub

    ''' <summary>
    ''' Appends one dated line with the message, the two strings and the exception to
    ''' App_Data/ErrorLog.txt.
    ''' </summary>
    Public Sub AddToLogFile(ByVal strMessage As String, ByVal ex As Exception, ByVal strValue1 As String, ByVal strValue2 As String)
        Dim strLine As String = Date.Now.ToString("dd/MM/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & " | " & strMessage & " | " & strValue1 & " | " & strValue2 & " | " & Convert.ToString(ex).Replace(Environment.NewLine, " ")
        File.AppendAllText(HostingEnvironment.MapPath("~/App_Data/ErrorLog.txt"), strLine & Environment.NewLine)
    End Sub

End Class
