Imports System.Net
Imports System.Net.Http
Imports AngleSharp.Html.Dom
Imports AngleSharp.Html.Parser
Imports Npgsql

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the running page as a browser does: a GET, then postbacks that send back every field of
''' the form (with __VIEWSTATE and __EVENTVALIDATION) and the button or __EVENTTARGET.
''' </summary>
Public Class PageClient
    Public Const Site As String = "http://127.0.0.1:8080"
    Public Const PageUrl As String = Site & "/admin/systemsettings/Default.aspx"
    Public Const Db As String = "Host=127.0.0.1;Database=systemsettings;Username=systemsettings;Password=systemsettings"

    Private ReadOnly http As HttpClient
    Public Document As IHtmlDocument
    Public Response As HttpResponseMessage
    Public Html As String

    ''' <summary>Signs in as the account (through the sign-in stand-in's cookie) with a new session.</summary>
    Public Sub New(Optional account As String = "admin")
        Dim cookies As New CookieContainer()
        cookies.Add(New Uri(Site), New Cookie("SignInAccount", account))
        http = New HttpClient(New HttpClientHandler With {.CookieContainer = cookies, .AllowAutoRedirect = False})
    End Sub

    Public Function Open() As PageClient
        Return Load(http.GetAsync(PageUrl).Result)
    End Function

    ''' <summary>Posts the form back, with the given fields changed, by a button's name or as __EVENTTARGET.</summary>
    Public Function Post(Optional button As String = Nothing, Optional target As String = Nothing, Optional changes As Dictionary(Of String, String) = Nothing, Optional unchecked As String() = Nothing, Optional upload As Tuple(Of String, String, Byte()) = Nothing) As PageClient
        Dim fields = FormFields()
        If changes IsNot Nothing Then
            For Each change In changes
                fields.RemoveAll(Function(f) f.Key = change.Key)
                fields.Add(change)
            Next
        End If
        If unchecked IsNot Nothing Then fields.RemoveAll(Function(f) unchecked.Contains(f.Key))
        If button IsNot Nothing Then fields.Add(New KeyValuePair(Of String, String)(button, "x"))
        fields.RemoveAll(Function(f) f.Key = "__EVENTTARGET")
        fields.Add(New KeyValuePair(Of String, String)("__EVENTTARGET", If(target, "")))
        Dim body As New MultipartFormDataContent()
        For Each f In fields
            body.Add(New StringContent(f.Value), f.Key)
        Next
        If upload IsNot Nothing Then body.Add(New ByteArrayContent(upload.Item3), upload.Item1, upload.Item2)
        Return Load(http.PostAsync(PageUrl, body).Result)
    End Function

    Private Function Load(message As HttpResponseMessage) As PageClient
        Response = message
        Html = message.Content.ReadAsStringAsync().Result
        Document = New HtmlParser().ParseDocument(Html)
        Return Me
    End Function

    ''' <summary>What a browser would send: every named input, select and textarea of the form.</summary>
    Public Function FormFields() As List(Of KeyValuePair(Of String, String))
        Dim fields As New List(Of KeyValuePair(Of String, String))
        For Each element In Document.QuerySelectorAll("input[name], select[name], textarea[name]")
            If element.HasAttribute("disabled") Then Continue For
            Dim name = element.GetAttribute("name")
            Select Case element.LocalName
                Case "select"
                    Dim chosen = If(element.QuerySelector("option[selected]"), element.QuerySelector("option"))
                    If chosen IsNot Nothing Then fields.Add(New KeyValuePair(Of String, String)(name, If(chosen.GetAttribute("value"), chosen.TextContent)))
                Case "textarea"
                    fields.Add(New KeyValuePair(Of String, String)(name, element.TextContent))
                Case Else
                    Dim kind = If(element.GetAttribute("type"), "text").ToLowerInvariant()
                    If kind = "submit" OrElse kind = "image" OrElse kind = "button" OrElse kind = "file" Then Continue For
                    If (kind = "checkbox" OrElse kind = "radio") AndAlso Not element.HasAttribute("checked") Then Continue For
                    fields.Add(New KeyValuePair(Of String, String)(name, If(element.GetAttribute("value"), If(kind = "checkbox" OrElse kind = "radio", "on", ""))))
            End Select
        Next
        Return fields
    End Function

    ''' <summary>The value the form holds for a field name (the checked one for radio buttons).</summary>
    Public Function Value(name As String) As String
        Return FormFields().Where(Function(f) f.Key = name).Select(Function(f) f.Value).FirstOrDefault()
    End Function

    Public ReadOnly Property Location As String
        Get
            Return If(Response.Headers.Location Is Nothing, Nothing, Response.Headers.Location.ToString())
        End Get
    End Property

    ''' <summary>One column of the settings row, as stored.</summary>
    Public Shared Function Stored(column As String) As String
        Return Scalar("SELECT """ & column & """::text FROM ""SystemSettings""")
    End Function

    ''' <summary>The whole settings row as JSON, to see that nothing (or only the expected columns) changed.</summary>
    Public Shared Function Row() As String
        Return Scalar("SELECT row_to_json(s)::text FROM ""SystemSettings"" s")
    End Function

    Public Shared Function Scalar(sql As String) As String
        Using connection As New NpgsqlConnection(Db)
            connection.Open()
            Using command As New NpgsqlCommand(sql, connection)
                Return Convert.ToString(command.ExecuteScalar())
            End Using
        End Using
    End Function

    ''' <summary>Loads the schema and its first data again, for a test that changes what is stored.</summary>
    Public Shared Sub ResetDatabase()
        Execute(IO.File.ReadAllText(IO.Path.Combine(AppContext.BaseDirectory, "../../../../src/App_Data/schema.sql")))
    End Sub

    Public Shared Sub Execute(sql As String)
        Using connection As New NpgsqlConnection(Db)
            connection.Open()
            Using command As New NpgsqlCommand(sql, connection)
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Class
