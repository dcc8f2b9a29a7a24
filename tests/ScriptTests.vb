Imports System.Text.RegularExpressions

' The title block and the client script that the page writes per request. The page's string
' resource is blank, so its text blocks show as runs of spaces of their own lengths.
Public Class ScriptTests

    ''' <summary>
    ''' Every test goes through this wrapper to the shared PageTests.Site, passing the session table
    ''' on unchanged, including Nothing.
    ''' </summary>
    Private Shared Function Request(query As String, Optional session As Hashtable = Nothing) As String
        Return PageTests.Site.Request(query, session)
    End Function

    ''' <summary>
    ''' The session's list name comes back HTML-encoded, so "&lt;Servers&gt;" appears as entities
    ''' inside the quoted, bolded title.
    ''' </summary>
    <Fact>
    Public Sub TitleBlockEncodesThePasswordList()
        Dim html = Request("", New Hashtable From {{"PasswordList", "Web <Servers>"}})

        Assert.Contains("<strong>'Web &lt;Servers&gt;'</strong> Password List&nbsp;", html)
    End Sub

    <Fact>
    Public Sub ScriptCarriesTheRenderedClientIds()
        Dim html = Request("")

        ' Each space count is the exact length of the blank block before a client ID, so resizing
        ' any block breaks these assertions.
        Assert.Contains(Space(4914) & "RadMultiPage1"");" & vbCrLf & "                var radPageHeight", html)
        Assert.Contains("$get(""RadEditor1" & Space(562) & "RadMultiPage1"");", html)
        Assert.Contains(Space(498) & "ImageComboBox" & Space(1279), html)
        Assert.Contains(Space(3406) & "StartTimerButton" & Space(1239), html)
    End Sub

    <Fact>
    Public Sub PolicyValuesLandInTheirDeclarationsInOrder()
        Dim html = Request("", New Hashtable From {
            {"PwnedCheck", "pwned"}, {"BadPasswordStrengthIndicator", "indicator"}, {"CalculationWeightings", "weights"},
            {"PreferredPasswordLength", 12}, {"MinimumLowerCaseCharacters", 1}, {"MinimumNumericCharacters", 2},
            {"MinimumSymbolCharacters", 3}, {"MinimumUpperCaseCharacters", 4}, {"PreventBadPasswordUse", "prevent"}})

        ' Adjacent blocks with no value between them show as one summed run, here 7532 plus 516;
        ' the numeric settings render as their plain string forms inside quotes.
        Assert.Contains(Space(478) & "pwned" & Space(495) & "indicator" & Space(7532 + 516) & "weights';" & vbCrLf &
                        "            var PreferredPasswordLength = '12';" & vbCrLf &
                        "            var MinimumLowerCaseCharacters = '1';" & vbCrLf &
                        "            var MinimumNumericCharacters = '2';" & vbCrLf &
                        "            var MinimumSymbolCharacters = '3';" & vbCrLf &
                        "            var MinimumUpperCaseCharacters = '4';" & vbCrLf &
                        "            var RequiresUpperAndLowerCase = '" & Space(5296), html)
        ' A second script section echoes the pwned and prevent values, and prevent appears twice.
        Assert.Contains(Space(1279) & "pwned" & Space(940) & "prevent';" & vbCrLf &
                        "                    var BadPasswordStrengthIndicator = 'indicator" & Space(2808) & "prevent" & Space(3406), html)
    End Sub

    ''' <summary>
    ''' Only the query and the administration flag vary: the empty-query row sets the flag True, and
    ''' the auditing, view-password, home and other rows decide which grid refresh, if any, precedes
    ''' the close.
    ''' </summary>
    <Theory>
    <InlineData("", True, Nothing)>
    <InlineData("FromAuditing=true&NavFrom=PasswordsHome", False, Nothing)>
    <InlineData("NavFrom=PasswordsHome&ViewPassword=true", False, Nothing)>
    <InlineData("NavFrom=PasswordsHome", False, "refreshHomePageGrids")>
    <InlineData("NavFrom=Other", False, "refreshPasswordsGrid")>
    Public Sub SaveAndCancelRefreshTheCallersGridBeforeClosing(query As String, fromAdministration As Boolean, refresh As String)
        ' The flag is stored as the string "True" or "False", not as a Boolean.
        Dim html = Request(query, New Hashtable From {{"NavigatedFromAdministration", fromAdministration.ToString()}})

        ' This is the text between a refresh call and the window lookup that follows it.
        Dim close = vbCrLf & "                " & vbCrLf & vbCrLf & "                var oWindow = GetRadWindow();"
        If refresh Is Nothing Then
            ' The pattern matches refreshX() and refreshX(PasswordSavedMessage) but not
            ' refreshPasswordsGrid(''), so the auditing refresh does not trip this check.
            Assert.DoesNotMatch("refresh\w+\((PasswordSavedMessage)?\)", html)
            Assert.Contains("var oWindow = GetRadWindow();" & vbCrLf & "                oWindow.close(""Confirmed"");            ", html)
        Else
            ' Save passes PasswordSavedMessage to the refresh, while cancel on the next line
            ' passes nothing.
            Assert.Contains("top.frames['shell_frame']." & refresh & "(PasswordSavedMessage);" & close, html)
            Assert.Contains("top.frames['shell_frame']." & refresh & "();" & close, html)
        End If
        ' In every row there are exactly two closes, one for save and one for cancel.
        Assert.Equal(2, Regex.Matches(html, "oWindow\.close\(""Confirmed""\);").Count)
    End Sub

    <Fact>
    Public Sub ViewPasswordBlockOnlyForViewPassword()
        Dim afterEditor = vbCrLf & "                var oWindow = GetRadWindow();"

        ' ViewPassword inserts a 294-space block between the 4815 and 2947 blocks, and
        ' FromAuditing alone leaves it out.
        Assert.Contains("RadEditor1" & Space(4815 + 294 + 2947) & afterEditor, Request("ViewPassword=true"))
        Assert.Contains("RadEditor1" & Space(4815 + 2947) & afterEditor, Request("FromAuditing=true"))
    End Sub

    <Fact>
    Public Sub RegExBlockOnlyWhenUseRegExMatchingBadPasswords()
        Dim session = New Hashtable From {{"BadPasswordStrengthIndicator", "indicator"}, {"CalculationWeightings", "weights"}}

        Assert.Contains("indicator" & Space(7532 + 516) & "weights", Request("", session))
        ' The same table is reused, so the second request sees both earlier values plus this flag.
        session("UseRegExMatchingBadPasswords") = True
        ' The flag inserts a 503-space block between the 7532 and 516 blocks.
        Assert.Contains("indicator" & Space(7532 + 503 + 516) & "weights", Request("", session))
    End Sub

    <Fact>
    Public Sub AuditingGridRefreshOnlyOutsideTheHomePage()
        ' From the home page, the script writes the comment in place of the auditing refresh call.
        Dim home = Request("NavFrom=PasswordsHome")
        Assert.Contains("//Do nothing as there is no auditing grid to update", home)
        Assert.DoesNotContain("refreshPasswordsGrid('');", home)

        Dim other = Request("")
        Assert.Contains("top.frames['shell_frame'].refreshPasswordsGrid('');", other)
        Assert.DoesNotContain("//Do nothing", other)
    End Sub

End Class
