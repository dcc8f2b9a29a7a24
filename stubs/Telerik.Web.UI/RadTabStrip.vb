' Stand-in for the Telerik.Web.UI package, which no registry here serves: the tab strip posts
' back the chosen tab and selects the same index in the multipage named by MultiPageID, which
' shows only its selected page view.
Imports System.Collections.ObjectModel

Namespace Telerik.Web.UI

    Public Enum TabStripOrientation
        HorizontalTop
    End Enum

    Public Enum TabStripScrollButtonsPosition
        Right
    End Enum

    Public Class RadTabStrip
        Inherits ControlItemContainer
        Implements IPostBackEventHandler

        Public ReadOnly Property Tabs As New RadTabCollection
        Public Property Orientation As TabStripOrientation
        Public Property MultiPageID As String
        Public Property ScrollChildren As Boolean
        Public Property ScrollButtonsPosition As TabStripScrollButtonsPosition

        Public Property SelectedIndex As Integer
            Get
                Return CInt(If(ViewState("SelectedIndex"), -1))
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            For index = 0 To Tabs.Count - 1
                If Not Tabs(index).Visible Then Continue For
                If index = SelectedIndex Then writer.AddAttribute(HtmlTextWriterAttribute.Class, "selected")
                ' Every visible tab posts back here, while Telerik's tab strip switches the linked
                ' multipage on the client and posts back only when AutoPostBack is set.
                writer.AddAttribute(HtmlTextWriterAttribute.Href, "javascript:" & PostBackReference(index.ToString()))
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                writer.WriteEncodedText(Tabs(index).Text)
                writer.RenderEndTag()
            Next
        End Sub

        ''' <summary>
        ''' No TabClick event is raised, unlike Telerik's tab strip.
        ''' </summary>
        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            SelectedIndex = CInt(eventArgument)
            CType(NamingContainer.FindControl(MultiPageID), RadMultiPage).SelectedIndex = SelectedIndex
        End Sub
    End Class

    Public Class RadTab
        Inherits Control

        Public Property Text As String
    End Class

    Public Class RadTabCollection
        Inherits Collection(Of RadTab)
    End Class

    Public Class RadMultiPage
        Inherits Panel

        Public Property SelectedIndex As Integer
            Get
                Return CInt(If(ViewState("SelectedIndex"), -1))
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        ' Renders every page view, so that their fields post back, and hides all but the selected.
        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim index = 0
            For Each child As Control In Controls
                If TypeOf child Is RadPageView Then
                    If index <> SelectedIndex Then CType(child, RadPageView).Style("display") = "none"
                    index += 1
                End If
                child.RenderControl(writer)
            Next
        End Sub
    End Class

    Public Class RadPageView
        Inherits Panel
    End Class

End Namespace
