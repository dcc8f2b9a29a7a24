' Stand-in for the Telerik.Web.UI package, which no registry here serves: the skin registrar
' hands out the page's own web resource URL for a named resource.
Namespace Telerik.Web

    Public NotInheritable Class SkinRegistrar

        Public Shared Function GetWebResourceUrl(page As Page, type As Type, resourceName As String) As String
            Return page.ClientScript.GetWebResourceUrl(type, resourceName)
        End Function

    End Class

End Namespace
