' Runs in the ASP.NET application domain that ApplicationHost makes over the test output folder,
' which holds site/web.config and the site's assemblies: requests the page that web.config maps
' to its URL, with the query string, Session values, posted form and listed values each test
' chooses.
Public Class Host
    Inherits MarshalByRefObject

    Public Const PagePath As String = "/passwords/shared/editpassword.aspx"

    Public Function Request(query As String, Optional session As Hashtable = Nothing, Optional form As String = Nothing, Optional lists As Hashtable = Nothing) As String
        Dim handlers = CType(WebConfigurationManager.GetSection("system.web/httpHandlers"), HttpHandlersSection).Handlers
        Dim handler = handlers.Cast(Of HttpHandlerAction)().Single(Function(action) action.Path = PagePath)
        Using output As New StringWriter()
            Dim context As New HttpContext(New BrowserRequest(PagePath.Substring(1), query, output, form))
            Dim items As New SessionStateItemCollection()
            For Each entry As DictionaryEntry In If(session, New Hashtable())
                items(CStr(entry.Key)) = entry.Value
            Next
            SessionStateUtility.AddHttpSessionStateToContext(context, New HttpSessionStateContainer("test", items, New HttpStaticObjectsCollection(), 20, True, HttpCookieMode.UseCookies, SessionStateMode.InProc, False))
            HttpContext.Current = context
            Dim page = CType(Activator.CreateInstance(Type.GetType(handler.Type, True)), Page)
            ' Binds each listed control on Load, as a code-behind would; one listed as Nothing has no data source.
            AddHandler page.Load, Sub()
                                      For Each entry As DictionaryEntry In If(lists, New Hashtable())
                                          Dim list = CType(page.FindControl(CStr(entry.Key)), WebControls.DataBoundControl)
                                          list.DataSource = CType(entry.Value, String())?.Select(Function(value) New ListedValue With {.DomainOrHost = value})
                                          list.DataBind()
                                      Next
                                  End Sub
            page.ProcessRequest(context)
            context.Response.Flush()
            Return output.ToString()
        End Using
    End Function

    ' A listed value: a host's DomainOrHost, and the text of an item in a list control.
    Private Class ListedValue
        Public Property DomainOrHost As String

        Public Overrides Function ToString() As String
            Return DomainOrHost
        End Function
    End Class

    ' A browser's request: a GET, or a POST of the given url-encoded form.
    Private Class BrowserRequest
        Inherits SimpleWorkerRequest

        Private ReadOnly body As Byte()

        Public Sub New(page As String, query As String, output As TextWriter, form As String)
            MyBase.New(page, query, output)
            If form IsNot Nothing Then body = Encoding.UTF8.GetBytes(form)
        End Sub

        Public Overrides Function GetHttpVerbName() As String
            Return If(body Is Nothing, "GET", "POST")
        End Function

        Public Overrides Function GetKnownRequestHeader(index As Integer) As String
            Select Case index
                Case HeaderUserAgent
                    Return "Mozilla/5.0 (X11; Linux x86_64) Chrome/120.0 Safari/537.36"
                Case HeaderContentType
                    If body IsNot Nothing Then Return "application/x-www-form-urlencoded"
                Case HeaderContentLength
                    If body IsNot Nothing Then Return body.Length.ToString()
            End Select
            Return MyBase.GetKnownRequestHeader(index)
        End Function

        Public Overrides Function GetPreloadedEntityBody() As Byte()
            Return body
        End Function

        Public Overrides Function IsEntireEntityBodyIsPreloaded() As Boolean
            Return True
        End Function
    End Class
End Class
