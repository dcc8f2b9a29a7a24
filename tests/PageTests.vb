Imports System.Text.RegularExpressions

Public Class PageTests

    ''' <summary>
    ''' Created once for all tests. The host's application domain is rooted one folder above the
    ''' test run's base directory, and every Request call crosses into it.
    ''' </summary>
    Friend Shared ReadOnly Site As Host = CType(ApplicationHost.CreateApplicationHost(GetType(Host), "/", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..")), Host)

    ' The page's hidden fields (view state, event validation and the like) with the given fields,
    ' url-encoded as a browser posts the form.
    Friend Shared Function PostBack(html As String, ParamArray fields As String()) As String
        ' Only hidden inputs whose attributes come in the order type, name, id, value are picked
        ' up. A hidden field that shares its name with a given field is dropped, so a given
        ' __EVENTTARGET replaces the page's empty one instead of being posted twice.
        Dim hidden = Regex.Matches(html, "<input type=""hidden"" name=""(\w+)"" id=""\w+"" value=""([^""]*)""").Cast(Of Match)().
            Where(Function(field) Not fields.Any(Function(given) given.StartsWith(field.Groups(1).Value & "="))).
            Select(Function(field) field.Groups(1).Value & "=" & HttpUtility.HtmlDecode(field.Groups(2).Value))
        ' Each pair splits at its first equals sign, so a value may itself contain one. Both sides
        ' are url-encoded, so Title_Field=Mail server becomes Title_Field=Mail+server.
        Return String.Join("&", hidden.Concat(fields).Select(Function(pair) HttpUtility.UrlEncode(pair.Substring(0, pair.IndexOf("="c))) & "=" & HttpUtility.UrlEncode(pair.Substring(pair.IndexOf("="c) + 1))))
    End Function

    <Fact>
    Public Sub OpensTheEditPasswordForm()
        Dim html = Site.Request("NavFrom=PasswordsHome", New Hashtable From {{"PasswordList", "Web Servers"}})

        Assert.Contains("<strong>'Web Servers'</strong> Password List", html)
        Assert.Matches("WebResource\.axd\?d=[^""\s]+\);\s+}\s+</style>", html)
        For Each name In {"Password Details", "Notes", "Security", "Active Directory Actions"}
            Assert.Contains(">" & name & "</a>", html)
        Next
        For Each name In {"Reset Options", "Heartbeat Options", "Browser Form Fields"}
            Assert.DoesNotContain(">" & name & "</a>", html)
        Next
        For Each id In {"form1", "PasswordDetailsPage", "NotesPage", "SecurityPage", "ADActionsTab", "PasswordResetOptionsTab", "PasswordValidationTab", "BrowserPage",
                        "Title_Field", "UserName", "Password", "RadEditor1"}
            Assert.Contains("id=""" & id & """", html)
        Next
    End Sub

    <Fact>
    Public Sub PostBackKeepsWhatWasTypedAndChosen()
        ' This GET binds the radio list. The post below lists nothing, so the radio's items must
        ' come back from the posted page state.
        Dim page = Site.Request("", lists:=New Hashtable From {{"GenericField1Radio", {"Yes", "No"}}})

        ' Values that begin with a less-than sign followed by a letter are posted as raw text and
        ' must come back encoded.
        Dim html = Site.Request("", form:=PostBack(page, "Title_Field=Mail server", "PasswordResetEnabled=on", "GenericField1Radio=No",
                                                   "CheckInHour=07", "Raddatepicker1=2027-01-31", "RadEditor1=<p>Rotate monthly</p>", "Password=<x", "ConfirmPassword=<x"))

        Assert.Contains("value=""Mail server"" maxlength=""255"" name=""Title_Field""", html)
        Assert.Matches("<input id=""PasswordResetEnabled"" type=""checkbox"" name=""PasswordResetEnabled"" checked=""checked""", html)
        Assert.Matches("<input id=""GenericField1Radio_1"" type=""radio"" name=""GenericField1Radio"" value=""No"" checked=""checked""", html)
        ' The hour list must mark the posted 07 as selected and must not mark 01.
        Assert.Matches("<option value=""07"" selected=""selected"">", html)
        Assert.DoesNotMatch("<option value=""01"" selected=""selected"">", html)
        Assert.Contains("value=""2027-01-31"" id=""Raddatepicker1""", html)
        ' The editor writes its content encoded inside the text area.
        Assert.Contains(">&lt;p&gt;Rotate monthly&lt;/p&gt;</textarea>", html)
    End Sub

    <Fact>
    Public Sub ChoosingATabShowsItsPageView()
        ' Posting RadTabStrip1 with argument 1 selects the second tab and the matching page view.
        ' The plain post after it shows that the choice survives through view state.
        Dim html = Site.Request("", form:=PostBack(Site.Request(""), "__EVENTTARGET=RadTabStrip1", "__EVENTARGUMENT=1"))
        html = Site.Request("", form:=PostBack(html))

        ' Notes is the tab at index 1, and the quotes in its link are HTML-encoded as &#39;.
        Assert.Contains("<a class=""selected"" href=""javascript:__doPostBack(&#39;RadTabStrip1&#39;,&#39;1&#39;)"">Notes</a>", html)
        Assert.Matches("<div id=""PasswordDetailsPage"" style=""[^""]*display:none;", html)
        Assert.DoesNotMatch("<div id=""NotesPage"" style=""[^""]*display:none;", html)
    End Sub

    <Fact>
    Public Sub RequiredFieldsCheckOnTheClient()
        Dim html = Site.Request("")

        Assert.Contains("Title_RequiredFieldValidator.controltovalidate = ""Title_Field"";", html)
        Assert.Contains("Title_RequiredFieldValidator.errormessage = ""Title is a required field"";", html)
        Assert.Contains("Title_RequiredFieldValidator.evaluationfunction = ""RequiredFieldValidatorEvaluateIsValid"";", html)
        ' The date picker and the editor can be validated because each class names its validation
        ' property.
        Assert.Contains("ExpiryDate_RequiredFieldValidator.controltovalidate = ""Raddatepicker1"";", html)
        Assert.Contains("Notes_RequiredFieldValidator.controltovalidate = ""RadEditor1"";", html)
        Assert.Contains("ValidationSummary1.showmessagebox = ""True"";", html)
    End Sub

    <Fact>
    Public Sub HostsRenderThroughTheItemTemplate()
        ' Each host gets its own copy of the item template, which gives two images. The text is
        ' encoded, and the line breaks and 33 spaces around it are literal whitespace.
        Dim html = Site.Request("", lists:=New Hashtable From {{"DomainOrHost", {"web01 <dmz>", "db.example.com"}}})

        Assert.Equal(2, Regex.Matches(html, "<img id=""\w+_DomainHostImage"" src=""[^""]*black-hosts-12.png""").Count)
        Assert.Contains("&nbsp;" & vbCrLf & Space(33) & "web01 &lt;dmz&gt;" & vbCrLf, html)
        Assert.Contains("&nbsp;" & vbCrLf & Space(33) & "db.example.com" & vbCrLf, html)
        ' A list bound to Nothing renders no items.
        Assert.DoesNotContain("_DomainHostImage", Site.Request("", lists:=New Hashtable From {{"DomainOrHost", Nothing}}))
    End Sub

End Class
