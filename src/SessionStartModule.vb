Imports System.Configuration
Imports System.Web
Imports System.Web.SessionState

''' <summary>
''' Stands in for the larger program's login: when a session starts, it puts the StoreCounter and
''' HoCode appSettings of web.config into the session, as the login does.
''' </summary>
Public Class SessionStartModule
    Implements IHttpModule

    Public Sub Init(ByVal application As HttpApplication) Implements IHttpModule.Init
        AddHandler application.PostAcquireRequestState, AddressOf Session_Start
    End Sub

    Private Sub Session_Start(ByVal sender As Object, ByVal e As EventArgs)
        Dim session As HttpSessionState = HttpContext.Current.Session
        If session Is Nothing OrElse Not session.IsNewSession Then Return
        session("StoreCounter") = ConfigurationManager.AppSettings("StoreCounter")
        session("HoCode") = ConfigurationManager.AppSettings("HoCode")
    End Sub

    Public Sub Dispose() Implements IHttpModule.Dispose
    End Sub
End Class
