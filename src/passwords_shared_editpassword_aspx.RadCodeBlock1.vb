' Builds the edit page's client-side script by writing many pieces, in order, to one
' HtmlTextWriter. Fixed script text comes from stored UTF-8 page resources. Between those pieces
' go values known only for the current request: control client IDs, query-string switches and
' session settings. Each literal is only a fragment, and its quotes, calls and braces are closed
' by the pieces next to it, so moving or dropping one write breaks the script's syntax.
' Server-side If blocks decide which script lines reach the browser. As a result, the emitted
' JavaScript holds only the branch for this request, such as how the dialog closes and which
' shell-frame grid is refreshed.
Namespace ASP

    Partial Public Class passwords_shared_editpassword_aspx
        Inherits Global.passwords_Shared_editpassword

        ''' <summary>
        ''' Writes the whole block in one pass. parameterContainer is never read; all inputs come
        ''' from the page's controls, Request.QueryString and Session. A new write must go between
        ''' the fragments it belongs inside. For example, a client ID always sits between a literal
        ''' ending with an opening quote and one starting with the closing quote.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            ' On every path, each Begin call is matched by exactly one End call, including inside
            ' the If blocks below. There, the Begin opened for the condition is ended inside the
            ' branch taken, and a new Begin is opened before End If. Keep this pairing when adding
            ' or removing writes.
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 3351, 4914, True})
            ' WriteUTF8ResourceString copies a stored run of page text, chosen by offset and
            ' length, to the writer. The last argument marks that run as ASCII-only.
            Me.WriteUTF8ResourceString(__w, 979, 4914, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 8265, 29, False})
            ' The script needs the client ID rather than the server ID, because naming containers
            ' prefix the rendered element ID. The value lands inside the quoted argument opened at
            ' the end of the previous chunk.
            __w.Write(RadMultiPage1.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 8294, 188, True})
            ' Closes that string and call, then reads the page view element's rendered
            ' offsetHeight and writes it back as an explicit pixel height. This fixes the view at
            ' the size it has just rendered at. It then opens $get(" so that the next write
            ' becomes the quoted ID of the editor's element.
            __w.Write(""");" & vbCrLf & "                var radPageHeight = pageView.get_element().offsetHeight;" & vbCrLf & "                pageView.get_element().style.height = parseInt(radPageHeight) + 'px';" & vbCrLf & "                $get(""")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 8482, 24, False})
            ' The editor's client ID goes inside $get("..."), which lets the script find the
            ' editor's DOM element by its rendered ID.
            __w.Write(RadEditor1.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 8506, 562, True})
            Me.WriteUTF8ResourceString(__w, 5893, 562, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 9068, 29, False})
            ' The same sequence repeats here for a second spot in the script: multipage ID, height
            ' literal, editor ID, resource chunk. Keep both copies in step whenever the markup or
            ' controls they refer to change.
            __w.Write(RadMultiPage1.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 9097, 188, True})
            __w.Write(""");" & vbCrLf & "                var radPageHeight = pageView.get_element().offsetHeight;" & vbCrLf & "                pageView.get_element().style.height = parseInt(radPageHeight) + 'px';" & vbCrLf & "                $get(""")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 9285, 24, False})
            __w.Write(RadEditor1.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 9309, 4814, True})
            ' This chunk passes False as the ASCII-only flag, as does the chunk written after the
            ' first bad-password strength value. Their text is therefore written as UTF-8 that may
            ' contain non-ASCII characters.
            Me.WriteUTF8ResourceString(__w, 6455, 4815, False)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 14123, 58, False})
            ' Request.QueryString looks up keys without regard to case, so ViewPassword here and
            ' viewpassword further down read the same parameter. A missing parameter gives
            ' Nothing, which VB compares as an empty string. The extra chunk is therefore written
            ' only when the parameter equals true.
            If Request.QueryString("ViewPassword") = "true" Then
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 14181, 294, True})
                Me.WriteUTF8ResourceString(__w, 11270, 294, True)
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 14475, 12, False})
            End If
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 14487, 2947, True})
            Me.WriteUTF8ResourceString(__w, 11564, 2947, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 17434, 156, False})
            ' Chooses the save-path behaviour on the server, so the browser receives only one
            ' outcome. If the session flag is True or either query switch is true, the dialog
            ' simply closes; otherwise a shell-frame grid is refreshed first. Or evaluates all
            ' three operands. Example: FromAuditing=true with NavFrom=PasswordsHome takes this
            ' branch, and NavFrom is never read.
            If Session("NavigatedFromAdministration") = "True" Or Request.QueryString("FromAuditing") = "true" Or Request.QueryString("viewpassword") = "true" Then
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 17590, 118, True})
                ' This path closes the dialog with the argument Confirmed and calls no grid
                ' refresh at all.
                __w.Write(vbCrLf & "                var oWindow = GetRadWindow();" & vbCrLf & "                oWindow.close(""Confirmed"");            " & vbCrLf & "            ")
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 17708, 118, False})
            Else
                ' Read only when none of the three switches above matched. The value must equal
                ' PasswordsHome; any other value, or no value, falls through to the passwords-grid
                ' refresh.
                If Request.QueryString("NavFrom") = "PasswordsHome" Then
                    Me.__PageInspector_EndRenderTracing(New Object() {__w})
                    Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 17826, 109, True})
                    ' Calls into the frame named shell_frame on the top window and passes
                    ' PasswordSavedMessage. That is a script variable, which must already be
                    ' defined when this line runs, or the browser raises a reference error.
                    __w.Write(vbCrLf & "                    top.frames['shell_frame'].refreshHomePageGrids(PasswordSavedMessage);" & vbCrLf & "                ")
                    Me.__PageInspector_EndRenderTracing(New Object() {__w})
                    Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 17935, 10, False})
                Else
                    Me.__PageInspector_EndRenderTracing(New Object() {__w})
                    Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 17945, 109, True})
                    ' The default target for pages not opened from the passwords home page:
                    ' refresh the passwords grid in shell_frame with the same saved message.
                    __w.Write(vbCrLf & "                    top.frames['shell_frame'].refreshPasswordsGrid(PasswordSavedMessage);" & vbCrLf & "                ")
                    Me.__PageInspector_EndRenderTracing(New Object() {__w})
                    Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 18054, 12, False})
                End If
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 18066, 108, True})
                ' Shared tail of the else branch. After either refresh the dialog closes with
                ' Confirmed, so all three save outcomes end with the same close call.
                __w.Write(vbCrLf & vbCrLf & "                var oWindow = GetRadWindow();" & vbCrLf & "                oWindow.close(""Confirmed"");" & vbCrLf & "            ")
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 18174, 12, False})
            End If
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 18186, 83, True})
            ' Closes the script function holding the lines above and opens CancelButtonClicked.
            ' The server-side tests below choose that function's body in the same way.
            __w.Write("            " & vbCrLf & "        }" & vbCrLf & vbCrLf & "        function CancelButtonClicked() {" & vbCrLf & vbCrLf & "            ")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 18269, 156, False})
            ' Uses the same three-way test as the save path, so save and cancel agree on whether
            ' the opener's grid is refreshed. A change to one condition needs the matching change
            ' in the other.
            If Session("NavigatedFromAdministration") = "True" Or Request.QueryString("FromAuditing") = "true" Or Request.QueryString("viewpassword") = "true" Then
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 18425, 122, True})
                __w.Write(vbCrLf & vbCrLf & "                var oWindow = GetRadWindow();" & vbCrLf & "                oWindow.close(""Confirmed"");" & vbCrLf & "            " & vbCrLf & "            ")
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 18547, 120, False})
            Else
                ' Only reached when no switch matched. Example: NavFrom=PasswordsHome with no
                ' other switch makes cancel call refreshHomePageGrids with no argument, then
                ' close.
                If Request.QueryString("NavFrom") = "PasswordsHome" Then
                    Me.__PageInspector_EndRenderTracing(New Object() {__w})
                    Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 18667, 89, True})
                    ' Cancel calls the same refresh functions as save, but with no argument, so no
                    ' saved message is passed to shell_frame.
                    __w.Write(vbCrLf & "                    top.frames['shell_frame'].refreshHomePageGrids();" & vbCrLf & "                ")
                    Me.__PageInspector_EndRenderTracing(New Object() {__w})
                    Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 18756, 10, False})
                Else
                    Me.__PageInspector_EndRenderTracing(New Object() {__w})
                    Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 18766, 89, True})
                    __w.Write(vbCrLf & "                    top.frames['shell_frame'].refreshPasswordsGrid();" & vbCrLf & "                ")
                    Me.__PageInspector_EndRenderTracing(New Object() {__w})
                    Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 18855, 12, False})
                End If
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 18867, 110, True})
                ' As on the save path, the dialog closes with Confirmed even after a cancel. The
                ' opener therefore cannot tell cancel from save by this value alone.
                __w.Write(vbCrLf & vbCrLf & "                var oWindow = GetRadWindow();" & vbCrLf & "                oWindow.close(""Confirmed"");" & vbCrLf & vbCrLf & "            ")
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 18977, 12, False})
            End If
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 18989, 478, True})
            Me.WriteUTF8ResourceString(__w, 14511, 478, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 19467, 26, False})
            ' The writer's Object overload writes the value's string form and nothing for a
            ' missing key. PwnedCheck is written again further down; both writes read Session
            ' during the same request.
            __w.Write(Session("PwnedCheck"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 19493, 495, True})
            Me.WriteUTF8ResourceString(__w, 14989, 495, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 19988, 46, False})
            ' BadPasswordStrengthIndicator is also written twice. The second write is the value of
            ' the script variable of the same name.
            __w.Write(Session("BadPasswordStrengthIndicator"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 20034, 7531, True})
            ' The chunk after the strength value is the other one written with the ASCII-only flag
            ' set to False.
            Me.WriteUTF8ResourceString(__w, 15484, 7532, False)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 27565, 60, False})
            ' Compares the stored Object with the Boolean True at run time. When the setting is
            ' on, an extra chunk of script is included. When it is off, that script is absent from
            ' the page rather than disabled in the browser.
            If Session("UseRegExMatchingBadPasswords") = True Then
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 27625, 503, True})
                Me.WriteUTF8ResourceString(__w, 23016, 503, True)
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 28128, 12, False})
            End If
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 28140, 516, True})
            Me.WriteUTF8ResourceString(__w, 23519, 516, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 28656, 37, False})
            ' From here through RequiresUpperAndLowerCase, each session value sits between a
            ' closing quote-semicolon and the opening of a new var ... = ' assignment. Every
            ' setting therefore reaches the browser as a single-quoted string, and the client must
            ' convert numbers itself. For example, PreferredPasswordLength 12 arrives as '12', and
            ' a missing entry arrives as ''.
            __w.Write(Session("CalculationWeightings"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 28693, 47, True})
            ' Closes the CalculationWeightings string and starts the next variable. Dropping any
            ' of these short literals would merge two assignments into invalid script.
            __w.Write("';" & vbCrLf & "            var PreferredPasswordLength = '")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 28740, 39, False})
            __w.Write(Session("PreferredPasswordLength"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 28779, 50, True})
            __w.Write("';" & vbCrLf & "            var MinimumLowerCaseCharacters = '")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 28829, 42, False})
            __w.Write(Session("MinimumLowerCaseCharacters"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 28871, 48, True})
            __w.Write("';" & vbCrLf & "            var MinimumNumericCharacters = '")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 28919, 40, False})
            __w.Write(Session("MinimumNumericCharacters"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 28959, 47, True})
            __w.Write("';" & vbCrLf & "            var MinimumSymbolCharacters = '")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 29006, 39, False})
            __w.Write(Session("MinimumSymbolCharacters"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 29045, 50, True})
            __w.Write("';" & vbCrLf & "            var MinimumUpperCaseCharacters = '")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 29095, 42, False})
            __w.Write(Session("MinimumUpperCaseCharacters"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 29137, 49, True})
            __w.Write("';" & vbCrLf & "            var RequiresUpperAndLowerCase = '")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 29186, 41, False})
            ' A Boolean session value arrives through ToString, so True becomes the string 'True'
            ' rather than a script boolean.
            __w.Write(Session("RequiresUpperAndLowerCase"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 29227, 5296, True})
            Me.WriteUTF8ResourceString(__w, 24035, 5296, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 34523, 62, False})
            ' Only the non-home path emits a call. Opened from the passwords home page, this step
            ' puts just a script comment into the page.
            If Request.QueryString("NavFrom") = "PasswordsHome" Then
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 34585, 95, True})
                __w.Write(vbCrLf & "                    //Do nothing as there is no auditing grid to update" & vbCrLf & "                    ")
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 34680, 10, False})
            Else
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 34690, 95, True})
                ' Passes an empty string here. The cancel path passes no argument, and the save
                ' path passes PasswordSavedMessage.
                __w.Write(vbCrLf & "                    top.frames['shell_frame'].refreshPasswordsGrid('');" & vbCrLf & "                    ")
                Me.__PageInspector_EndRenderTracing(New Object() {__w})
                Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 34785, 12, False})
            End If
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 34797, 498, True})
            Me.WriteUTF8ResourceString(__w, 29331, 498, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 35295, 29, False})
            ' Writes ImageComboBox's rendered client ID so the script can reach the combo box
            ' element; the surrounding chunks supply its quotes.
            __w.Write(ImageComboBox.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 35324, 1279, True})
            Me.WriteUTF8ResourceString(__w, 29829, 1279, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 36603, 26, False})
            ' The second write of PwnedCheck. Because it reads the same session entry in the same
            ' request, it matches the first write.
            __w.Write(Session("PwnedCheck"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 36629, 940, True})
            Me.WriteUTF8ResourceString(__w, 31108, 940, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 37569, 37, False})
            ' PreventBadPasswordUse becomes a quoted value closed by the next literal. That
            ' literal then opens the BadPasswordStrengthIndicator variable.
            __w.Write(Session("PreventBadPasswordUse"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 37606, 60, True})
            __w.Write("';" & vbCrLf & "                    var BadPasswordStrengthIndicator = '")
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 37666, 46, False})
            __w.Write(Session("BadPasswordStrengthIndicator"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 37712, 2808, True})
            Me.WriteUTF8ResourceString(__w, 32048, 2808, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 40520, 37, False})
            ' Writes PreventBadPasswordUse a second time for a later part of the script. Both
            ' copies come from one session read per write, so they agree within a request.
            __w.Write(Session("PreventBadPasswordUse"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 40557, 3406, True})
            Me.WriteUTF8ResourceString(__w, 34856, 3406, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 43963, 30, False})
            ' Writes StartTimerButton's client ID so the script can find that button element by
            ' its rendered ID.
            __w.Write(StartTimerButton.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 43993, 1239, True})
            ' The final chunk ends the block. Nothing after the last If is conditional, so this
            ' text is the same for every request.
            Me.WriteUTF8ResourceString(__w, 38262, 1239, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
        End Sub

    End Class

End Namespace
