' Sets the page title when the page loads and sends the user to the login page when the back
' button is clicked.
Imports System.Data.SqlClient
Imports System.Configuration
Imports System
Imports WelviRio_DAL

Partial Class mobile_Obsalia_user_faq
    Inherits System.Web.UI.Page

    Protected Sub mobile_Obsalia_user_faq_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The title is the WebSiteName app setting followed directly by the fixed text.
        Page.Title = ConfigurationManager.AppSettings("WebSiteName") & "Frequently Asked Questions"
    End Sub

    Protected Sub btnBack_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Response.Redirect("login.aspx")
    End Sub

End Class
