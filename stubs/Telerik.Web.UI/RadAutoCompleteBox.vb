' Stand-in for the Telerik.Web.UI package, which no registry here serves: the auto-complete box
' is a text input that keeps its posted text; bound to a data source, it instantiates its
' drop-down item template once for each data item. Client-side searching is not rebuilt.
Imports System.Collections.Specialized

Namespace Telerik.Web.UI

    Public Enum RadAutoCompleteInputType
        Token
    End Enum

    Public Enum RadAutoCompleteSelectionMode
        [Single]
    End Enum

    Public Class AutoCompleteTextSettings
        Public Property SelectionMode As RadAutoCompleteSelectionMode
    End Class

    Public Class RadAutoCompleteBox
        Inherits RadDataBoundControl
        Implements IPostBackDataHandler

        Public Property Text As String = ""
        Public Property DropDownItemTemplate As ITemplate
        Public Property DropDownWidth As Unit
        Public Property MaxResultCount As Integer
        Public Property ShowLoadingIcon As Boolean
        Public Property AllowCustomEntry As Boolean
        Public Property InputType As RadAutoCompleteInputType
        Public ReadOnly Property TextSettings As New AutoCompleteTextSettings
        Public Property OnClientLoad As String

        Protected Overrides Sub PerformDataBinding(data As IEnumerable)
            Controls.Clear()
            For Each dataItem In If(data, {})
                Dim item As New AutoCompleteBox.DropDownItem(dataItem)
                DropDownItemTemplate.InstantiateIn(item)
                Controls.Add(item)
                item.DataBind()
            Next
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "text")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, Text)
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
            MyBase.RenderContents(writer)
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Text = postCollection(postDataKey)
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

    Namespace AutoCompleteBox

        ' One data item's copy of the drop-down item template, and its binding container.
        Public Class DropDownItem
            Inherits Control
            Implements INamingContainer

            Public Sub New(dataItem As Object)
                Me.DataItem = dataItem
            End Sub

            Public ReadOnly Property DataItem As Object
        End Class

    End Namespace

End Namespace
