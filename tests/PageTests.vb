Public Class PageTests

    Private Shared ReadOnly Site As Host = CType(ApplicationHost.CreateApplicationHost(GetType(Host), "/", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..")), Host)

    <Fact>
    Public Sub OpensTheEditPasswordForm()
        Dim html = Site.Request("NavFrom=PasswordsHome", New Hashtable From {{"PasswordList", "Web Servers"}})

        Assert.Contains("<strong>'Web Servers'</strong> Password List", html)
        For Each name In {"Password Details", "Notes", "Security", "Active Directory Actions"}
            Assert.Contains(">" & name & "</a>", html)
        Next
        For Each id In {"form1", "PasswordDetailsPage", "NotesPage", "SecurityPage", "ADActionsTab", "Title_Field", "UserName", "Password", "RadEditor1"}
            Assert.Contains("id=""" & id & """", html)
        Next
    End Sub

End Class
