' Stand-in for the Telerik.Web.UI package, which no registry here serves: the editor is a text
' area under its ClientID holding Content. Rich-text editing is not rebuilt.
Imports System.Collections.ObjectModel
Imports System.Collections.Specialized

Namespace Telerik.Web.UI

    Public Enum EditorToolbarMode
        [Default]
    End Enum

    <Flags>
    Public Enum EditModes
        Design = 1
    End Enum

    Public Enum EditorNewLineModes
        [Default]
    End Enum

    <Flags>
    Public Enum EditorStripFormattingOptions
        None
    End Enum

    <Flags>
    Public Enum EditorFilters
        None
    End Enum

    <ValidationProperty("Content")>
    Public Class RadEditor
        Inherits WebControl
        Implements IPostBackDataHandler

        Public Property Content As String = ""
        Public Property Skin As String
        Public Property ToolsFile As String
        Public Property ToolbarMode As EditorToolbarMode
        Public Property EditModes As EditModes
        Public Property EnableResize As Boolean
        Public Property NewLineMode As EditorNewLineModes
        Public Property StripFormattingOptions As EditorStripFormattingOptions
        Public Property ContentFilters As EditorFilters
        Public ReadOnly Property CssFiles As New EditorCssFileCollection

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Textarea
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.WriteEncodedText(Content)
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Content = postCollection(postDataKey)
            ' Returns False and leaves the change handler empty, so no TextChanged event fires,
            ' unlike Telerik's RadEditor, which raises it when the posted content changes.
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

    Public Class EditorCssFile
        Public Property Value As String
    End Class

    Public Class EditorCssFileCollection
        Inherits Collection(Of EditorCssFile)
    End Class

End Namespace
