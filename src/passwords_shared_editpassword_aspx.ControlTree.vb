Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class passwords_shared_editpassword_aspx
    Inherits Global.passwords_Shared_editpassword

    ''' <summary>
    ''' Builds the page's top-level control tree when the framework initializes the page.
    ''' FrameworkInitialize calls __BuildControlTree, which appends an opening literal, the head, a
    ''' middle literal, the form and a closing literal to the page, in that order, and that order is
    ''' the render order. This function returns that closing literal, which holds the end of the
    ''' body and html markup. A separate factory class creates page instances through one shared
    ''' method.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control994() As System.Web.UI.LiteralControl
        Dim control As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {control, Nothing, 188991, 20, True})
        Return control
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As passwords_shared_editpassword_aspx)
        ' Always mode encrypts this page's view state whether or not any control asks for it.
        __ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim openingLiteral As System.Web.UI.LiteralControl = __BuildControl__control2()
        Dim head As System.Web.UI.HtmlControls.HtmlHead
        Dim middleLiteral As System.Web.UI.LiteralControl
        Dim form As System.Web.UI.HtmlControls.HtmlForm
        Dim closingLiteral As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = __ctrl
        ' Each call appends to the page's children, so moving a call moves that part of the
        ' output.
        parser.AddParsedSubObject(openingLiteral)
        head = __BuildControlHead1()
        parser.AddParsedSubObject(head)
        middleLiteral = __BuildControl__control10()
        parser.AddParsedSubObject(middleLiteral)
        form = __BuildControlform1()
        parser.AddParsedSubObject(form)
        closingLiteral = __BuildControl__control994()
        parser.AddParsedSubObject(closingLiteral)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        ' The tree is built only after base initialization and the string resource pointer are in
        ' place, and the file dependencies are added once the tree exists.
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        ValidateRequestMode = System.Web.UI.ValidateRequestMode.Disabled
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        ' A fixed constant, so every instance of the page reports the same value.
        Return 157816695
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        ' Adds nothing to the base class's request handling.
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace

Namespace __ASP
Friend Class FastObjectFactory_app_web_editpassword_aspx_408d15b8
''' <summary>
''' Private, so the class can be used only through its shared method.
''' </summary>
Private Sub New()
End Sub

Public Shared Function Create_ASP_passwords_shared_editpassword_aspx() As Object
' The result is typed as Object, so a caller must cast it to the page type before using page
' members.
Return New ASP.passwords_shared_editpassword_aspx()
End Function
End Class
End Namespace
