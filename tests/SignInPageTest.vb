''' <summary>
''' Fetches the running sign-in page with component ID 4711 and asserts that its markup loads Google
''' sign-in and forwards the returned credential as a goToken event.
''' </summary>
Public Class SignInPageTest
    <Fact>
    Public Sub RendersGoogleSignInThatRaisesGoTokenOnTheHostingComponent()
        Dim page = New System.Net.WebClient().DownloadString("http://127.0.0.1:8080/WebComponent/GoogleSignIn/SignIn.aspx?ID=4711")
        Assert.Contains("<script src=""Resources.Gizmox.WebGUI.Forms.Skins.CommonSkin.Interfaces.js.wgx""", page)
        Assert.Contains("<div id=""g_id_onload""", page)
        Assert.Contains("<div class=""g_id_signin""", page)
        Assert.Contains("<script src=""https://accounts.google.com/gsi/client""", page)
        Assert.Contains("var message = response.credential;", page)
        ' The 4711 here must match the ID query value, so the event targets the hosting component.
        Assert.Contains("VWG.Events.CreateEvent(""4711"", ""goToken"")", page)
        Assert.Contains("VWG.Events.SetEventAttribute(objEvent, ""Token"", message)", page)
        Assert.EndsWith("</html>", page)
    End Sub
End Class
