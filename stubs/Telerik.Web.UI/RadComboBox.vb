' Stand-in for the Telerik.Web.UI package, which no registry here serves: the combo box is a
' drop-down list posted under its UniqueID. Client-side filtering and item requests are not
' rebuilt.
Imports System.Collections.ObjectModel
Imports System.Collections.Specialized

Namespace Telerik.Web.UI

    Public Enum RadComboBoxFilter
        Contains
    End Enum

    Public Class RadComboBox
        Inherits ControlItemContainer
        Implements IPostBackDataHandler

        Public ReadOnly Property Items As New RadComboBoxItemCollection
        Public Property AutoPostBack As Boolean
        Public Property AllowCustomText As Boolean
        Public Property MarkFirstMatch As Boolean
        Public Property NoWrap As Boolean
        Public Property Filter As RadComboBoxFilter
        Public Property MaxHeight As Unit
        Public Property DropDownWidth As Unit
        Public Property DropDownCssClass As String
        Public Property OnClientFocus As String
        Public Property OnClientItemsRequested As String
        Public Property OnClientDropDownClosing As String

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                ' Telerik's combo box renders a div holding a text input and a list, not a select
                ' element.
                Return HtmlTextWriterTag.Select
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            If Not IsEnabled Then writer.AddAttribute(HtmlTextWriterAttribute.Disabled, "disabled")
            If AutoPostBack Then writer.AddAttribute(HtmlTextWriterAttribute.Onchange, PostBackReference(""))
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            For Each item In Items
                writer.AddAttribute(HtmlTextWriterAttribute.Value, item.Value)
                If item.Selected Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                If item.Font.Italic Then writer.AddStyleAttribute(HtmlTextWriterStyle.FontStyle, "italic")
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(item.Text)
                writer.RenderEndTag()
            Next
        End Sub

        ' Selects the first item whose value was posted.
        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim found = False
            For Each item In Items
                item.Selected = Not found AndAlso item.Value = postCollection(postDataKey)
                found = found OrElse item.Selected
            Next
            ' Returns False and leaves the change handler empty, so no selection-changed event
            ' fires, unlike Telerik's RadComboBox, which raises SelectedIndexChanged when the
            ' posted choice differs.
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

    Public Class RadComboBoxItem
        Inherits WebControl

        Public Property Text As String = ""
        Public Property Value As String = ""
        Public Property Selected As Boolean
    End Class

    Public Class RadComboBoxItemCollection
        Inherits Collection(Of RadComboBoxItem)
    End Class

End Namespace
