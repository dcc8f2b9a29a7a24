' Stand-in for the Telerik.Web.UI package, which no registry here serves: the date picker is a
' text input under its ClientID. The calendar pop-up is not rebuilt.
Imports System.Collections.Specialized

Namespace Telerik.Web.UI

    <ValidationProperty("SelectedDate")>
    Public Class RadDatePicker
        Inherits WebControl
        Implements IPostBackDataHandler

        Private text As String = ""

        Public Property Skin As String
        Public ReadOnly Property DateInput As New RadDateInput

        ' The posted text read as a date, or Nothing where it holds none.
        Public ReadOnly Property SelectedDate As Date?
            Get
                Dim value As Date
                If Date.TryParse(text, value) Then Return value
                Return Nothing
            End Get
        End Property

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Input
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "text")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, text)
            MyBase.AddAttributesToRender(writer)
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            text = postCollection(postDataKey)
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

    Public Class RadDateInput
        Inherits Control
    End Class

End Namespace
