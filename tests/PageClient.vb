Imports System.Collections.Generic
Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions

''' <summary>
''' Uses the page served the README way as a browser does: keeps the session cookie, and posts
''' the whole form back with the pressed button or the auto-postback's __EVENTTARGET.
''' </summary>
Public Class PageClient
    Public Const Url As String = "http://127.0.0.1:8080/PharmacyStore/StoreParameter.aspx"

    Private ReadOnly _client As New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer})

    Public Property Html As String

    Public Sub Open()
        Html = _client.GetStringAsync(Url).Result
    End Sub

    ''' <summary>The form's fields as the browser would post them: only checked boxes, no buttons.</summary>
    Public Function Fields() As Dictionary(Of String, String)
        Dim form As New Dictionary(Of String, String)
        For Each tag As Match In Regex.Matches(Html, "<input\b[^>]*>")
            Dim a As Dictionary(Of String, String) = Attributes(tag.Value)
            If Not a.ContainsKey("name") Then Continue For
            Select Case If(a.ContainsKey("type"), a("type"), "text")
                Case "submit", "image", "button"
                Case "checkbox"
                    If a.ContainsKey("checked") Then form(a("name")) = "on"
                Case Else
                    form(a("name")) = If(a.ContainsKey("value"), a("value"), "")
            End Select
        Next
        For Each tag As Match In Regex.Matches(Html, "<select\b([^>]*)>([\s\S]*?)</select>")
            Dim options As MatchCollection = Regex.Matches(tag.Groups(2).Value, "<option\b[^>]*>")
            Dim chosen As String = ""
            For Each opt As Match In options
                If opt.Value.Contains("selected") OrElse chosen = "" Then chosen = Attributes(opt.Value)("value")
                If opt.Value.Contains("selected") Then Exit For
            Next
            form(Attributes(tag.Groups(1).Value)("name")) = chosen
        Next
        For Each tag As Match In Regex.Matches(Html, "<textarea\b([^>]*)>([\s\S]*?)</textarea>")
            form(Attributes(tag.Groups(1).Value)("name")) = WebUtility.HtmlDecode(tag.Groups(2).Value)
        Next
        Return form
    End Function

    ''' <summary>
    ''' Posts the form with the given changes (name, value pairs; a value of Nothing leaves the
    ''' field out, as an unchecked box).
    ''' </summary>
    Public Sub Post(ParamArray changes As String())
        Dim form As Dictionary(Of String, String) = Fields()
        For i As Integer = 0 To changes.Length - 1 Step 2
            If changes(i + 1) Is Nothing Then form.Remove(changes(i)) Else form(changes(i)) = changes(i + 1)
        Next
        Html = _client.PostAsync(Url, New FormUrlEncodedContent(form)).Result.Content.ReadAsStringAsync().Result
    End Sub

    ''' <summary>The ShowError call that the response carries, as "type: message".</summary>
    Public ReadOnly Property Message As String
        Get
            Dim found As Match = Regex.Match(Html, "ShowError\('(\w+)',\s*'([^']*)'\)")
            Return If(found.Success, found.Groups(1).Value & ": " & found.Groups(2).Value.Trim(), "")
        End Get
    End Property

    Private Shared Function Attributes(ByVal tag As String) As Dictionary(Of String, String)
        Dim result As New Dictionary(Of String, String)
        For Each a As Match In Regex.Matches(tag, "([\w-]+)(?:=""([^""]*)"")?")
            result(a.Groups(1).Value) = WebUtility.HtmlDecode(a.Groups(2).Value)
        Next
        Return result
    End Function
End Class
