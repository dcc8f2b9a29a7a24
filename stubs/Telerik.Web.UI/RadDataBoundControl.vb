' Stand-in for the Telerik.Web.UI package, which no registry here serves: the bases of the
' list controls. Data binding is System.Web's own DataBoundControl.
Namespace Telerik.Web.UI

    Public MustInherit Class RadDataBoundControl
        Inherits DataBoundControl

        Public Property Skin As String
        Public Property DataTextField As String
        Public Property DataValueField As String
    End Class

    Public MustInherit Class ControlItemContainer
        Inherits RadDataBoundControl

        Public Property CausesValidation As Boolean = True

        ' The client call that posts the form back to this control with the given argument.
        Protected Function PostBackReference(argument As String) As String
            Return Page.ClientScript.GetPostBackEventReference(New PostBackOptions(Me, argument) With {.PerformValidation = CausesValidation})
        End Function
    End Class

    Public Class RadGrid
        Inherits RadDataBoundControl
    End Class

End Namespace
