Option Strict On
Option Explicit On


Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Shared across all instances of the page, so the one-time setup in the constructor runs only
    ''' for the first instance created in the app domain; later instances skip it.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' Holds the page's string resource, read once and then sliced by offset and size when
    ''' rendering, as in the render delegate below.
    ''' </summary>
    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    ''' <summary>
    ''' The three tracing method handles are resolved once, when the class is first used; each is
    ''' Nothing when the helper type cannot be loaded.
    ''' </summary>
    Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")

    Private Shared __PageInspector_BeginRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")

    Private Shared __PageInspector_EndRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/passwords/shared/editpassword.aspx"
        ' The first instance reads the string resource and records the two file dependencies.
        ' Every later instance reuses them because the flag stays True.
        If (__initialized = False) Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies() As String
            ' ReDim with an upper bound of 1 gives two slots: index 0 holds the markup path and
            ' index 1 holds the code-behind path.
            ReDim dependencies(1)
            dependencies(0) = "~/passwords/shared/editpassword.aspx"
            dependencies(1) = "~/passwords/shared/editpassword.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        ' This runs on every construction, not only the first. The value is in seconds, so
        ' 30000000 allows roughly 347 days per request.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returning False stops ASP.NET from binding handlers such as Page_Load by their method names,
    ''' so any page event handlers must be wired up explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Fixed markup that opens the document and the html element; the head content built by the
        ' methods below follows it.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        ' The array goes straight to the tracing helper as its argument list. Without the helper
        ' nothing happens and the control is returned unchanged.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 340, 68, True})
        Return __ctrl
    End Function

    Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
        ' Passing False for throwOnError makes GetType return Nothing instead of throwing when the
        ' assembly is absent. In that case every tracing call in this class becomes a no-op.
        Dim helperType As System.Type = System.Type.GetType("Microsoft.WebTools.BrowserLink.Runtime.WebForms.TraceHelpers, Microsoft.WebTools.BrowserLink.Tracing, Version=16.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
        If (helperType IsNot Nothing) Then
            ' GetMethod returns Nothing if the type has no public method with this name, which
            ' also disables that one tracing call.
            Return helperType.GetMethod(helperName)
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Because this takes a ParamArray, a caller passing a single Object array has that array used
    ''' as the parameter list itself. Invoke then spreads it over the static helper's parameters.
    ''' </summary>
    Private Sub __PageInspector_SetTraceData(ByVal ParamArray parameters() As Object)
        If (__PageInspector_SetTraceDataMethod IsNot Nothing) Then
            ' Invoking with Nothing as the target works only because the helper methods are
            ' static.
            __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    ''' <summary>
    ''' Begin and End calls must bracket each write in the render delegate, with every Begin matched
    ''' by an End for the same writer.
    ''' </summary>
    Private Sub __PageInspector_BeginRenderTracing(ByVal parameters() As Object)
        If (__PageInspector_BeginRenderTracingMethod IsNot Nothing) Then
            __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    Private Sub __PageInspector_EndRenderTracing(ByVal parameters() As Object)
        If (__PageInspector_EndRenderTracingMethod IsNot Nothing) Then
            __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink
        __ctrl = New System.Web.UI.HtmlControls.HtmlLink()
        ' The "~" prefix is resolved against the application root when the link renders. The two
        ' Kendo links use plain root-relative paths and are not rebased.
        __ctrl.Href = "~/App_Themes/stylesheet-8000.css"
        ' IAttributeAccessor adds attributes that HtmlLink has no typed property for; they are
        ' written to the tag as given.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 442, 81, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlLink
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink
        __ctrl = New System.Web.UI.HtmlControls.HtmlLink()
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        __ctrl.Href = "/App_Themes/KendoUI/2019.2.619/kendo.common.min.css"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 525, 84, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlLink
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink
        __ctrl = New System.Web.UI.HtmlControls.HtmlLink()
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        __ctrl.Href = "/App_Themes/KendoUI/2019.2.619/kendo.nova.min.css"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 611, 82, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' These script tags load in the order written. Scripts that use jQuery or the libraries
        ' before them depend on this sequence.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & _
            "<script type=""text/javascript"" src=""/App_JScript/jquery-3.4.1.min.js""></script>" & vbCrLf & _
            "<script type=""text/javascript"" src=""/App_JScript/xss.js""></script>" & vbCrLf & _
            "<script type=""text/javascript"" src=""/App_JScript/cs_library-8806.min.js""></script>" & vbCrLf & _
            "<script type=""text/javascript"" src=""/App_JScript/clipboard.min.js""></script>" & vbCrLf & _
            "<script type=""text/javascript"" src=""/App_JScript/pwned_build8582.js""></script>" & vbCrLf & _
            "<script src=""/App_JScript/KendoUI/2019.2.619/kendo.all.min.js""></script>" & vbCrLf & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 693, 473, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As System.Web.UI.HtmlControls.HtmlTitle
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTitle
        __ctrl = New System.Web.UI.HtmlControls.HtmlTitle()
        ' No text is set here, so the title element renders empty unless its Text is assigned
        ' later in the page lifecycle.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1166, 15, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
        Dim __ctrl As System.Web.UI.WebControls.Literal
        __ctrl = New System.Web.UI.WebControls.Literal()
        ' Storing the control in litHead lets the page's own code reach it by that name; the ID
        ' gives it a stable identifier within its naming container.
        Me.litHead = __ctrl
        __ctrl.ID = "litHead"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1183, 43, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As Global.Telerik.Web.UI.RadCodeBlock
        Dim __ctrl As Global.Telerik.Web.UI.RadCodeBlock
        __ctrl = New Global.Telerik.Web.UI.RadCodeBlock()
        ' The delegate replaces the block's normal child rendering, so its output comes only from
        ' __Render__control8.
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__Render__control8))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 1228, 1331, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' The writes alternate between static resource slices and embedded-resource URLs; the text
    ''' after each URL has to complete the CSS that the text before it opens. Reordering or dropping
    ''' a write would leave the style block malformed.
    ''' </summary>
    Private Sub __Render__control8(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 1265, 349, True})
        ' Offset 0 with size 349 is the first slice of the string resource, and the next slice
        ' starts at 349, so the two slices are contiguous.
        Me.WriteUTF8ResourceString(__w, 0, 349, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 1614, 131, False})
        ' GetWebResourceUrl builds the URL of an image embedded in the assembly that defines
        ' RadGrid, so the URL tracks that assembly rather than a file path.
        __w.Write(Global.Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Global.Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 1745, 630, True})
        Me.WriteUTF8ResourceString(__w, 349, 630, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 2375, 132, False})
        __w.Write(Global.Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Global.Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Simple.TabStrip.TabStripStates.png"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/passwords/shared/editpassword.aspx", 2507, 29, True})
        ' Closes the url( expression, the CSS rule, and the style element opened by the earlier
        ' resource text.
        __w.Write(");" & vbCrLf & "        }" & vbCrLf & "    </style>" & vbCrLf)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' A second style block that follows the code block's output; its rules override earlier
        ' ones of equal specificity, and the !important overflow setting wins regardless.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & _
            "     <style type=""text/css"">" & vbCrLf & _
            "        body, form, html" & vbCrLf & _
            "        { " & vbCrLf & _
            "        " & vbTab & "/* We need to change the autoflow here compare to stylesheet-7000.css as we are using a table to wrap all content so the Password Strength image will scroll with the page. " & vbCrLf & _
            "               To ensure the image scrolls we need 'position: absolute' on the wrapping table */" & vbCrLf & _
            vbTab & "        overflow: hidden !important; /* Disabling overflow so there is not such a large white space at the bottom of the page underneath the buttons*/" & vbCrLf & _
            vbTab & "        height: 100%;" & vbCrLf & _
            "            margin: 0;" & vbCrLf & _
            "            padding: 0;" & vbCrLf & _
            "        } " & vbCrLf & vbCrLf & _
            "        #progressBar {" & vbCrLf & _
            "            display: block;" & vbCrLf & _
            "            height: 15px;" & vbCrLf & _
            "            margin-bottom: 10px;" & vbCrLf & _
            "        }  " & vbCrLf & _
            "    </style>" & vbCrLf & _
            "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 2559, 736, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As Global.Telerik.Web.UI.RadCodeBlock
        Dim __ctrl As Global.Telerik.Web.UI.RadCodeBlock
        __ctrl = New Global.Telerik.Web.UI.RadCodeBlock()
        ' Assigned to the RadCodeBlock1 field so page code can reach the block. As with control8,
        ' its content is written only by its render delegate.
        Me.RadCodeBlock1 = __ctrl
        __ctrl.ID = "RadCodeBlock1"
        __ctrl.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 3295, 41960, False})
        Return __ctrl
    End Function
End Class
End Namespace
