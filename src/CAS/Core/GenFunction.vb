Imports System.Configuration
Imports System.Globalization
Imports System.IO
Imports System.Web
Imports System.Web.Hosting
Imports System.Web.UI

Namespace Cylaza.Mediware.CAS.Core
    ''' <summary>
    ''' The general helpers that the store pages share: client scripts, the log file, the session
    ''' check and the dd/MM/yyyy date conversions.
    ''' </summary>
    Public Class GenFunction

        ''' <summary>
        ''' Registers a script that runs in the browser after the response, on a full postback and
        ''' on a partial (UpdatePanel) one alike. With onReady it waits for the document to be ready.
        ''' </summary>
        Public Sub RunScript(ByVal page As Page, ByVal script As String, ByVal onReady As Boolean)
            If onReady Then script = "$(function () {" & script & "});"
            ScriptManager.RegisterStartupScript(page, page.GetType(), Guid.NewGuid().ToString(), script, True)
        End Sub

        ''' <summary>
        ''' Appends the message, the exception and the two notes to the log file that the
        ''' LogFile appSetting names.
        ''' </summary>
        Public Sub AddToLogFile(ByVal message As String, ByVal ex As Exception, ByVal userName As String, ByVal note As String)
            Dim path As String = HostingEnvironment.MapPath(ConfigurationManager.AppSettings("LogFile"))
            Directory.CreateDirectory(System.IO.Path.GetDirectoryName(path))
            File.AppendAllText(path, Date.Now.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & " " & message & " " & userName & " " & note & Environment.NewLine & ex.ToString() & Environment.NewLine)
        End Sub

        ''' <summary>
        ''' Throws when the request has no session, so the caller's error path runs.
        ''' </summary>
        Public Sub CheckSession()
            If HttpContext.Current.Session Is Nothing Then Throw New HttpException("Session expired")
        End Sub

        Public Function GetDateString(ByVal value As Object, ByVal format As String) As String
            Return CDate(value).ToString(format, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>
        ''' Gives a Date as it is, and a string read in the given format (dd/MM/yyyy); a string
        ''' in another format throws.
        ''' </summary>
        Public Sub ConvertToDate(ByVal value As Object, ByRef result As Date, ByVal format As String)
            If TypeOf value Is Date Then
                result = CDate(value)
            Else
                result = Date.ParseExact(CStr(value), format, CultureInfo.InvariantCulture)
            End If
        End Sub
    End Class
End Namespace
