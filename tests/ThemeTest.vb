Public Class ThemeTest
    Private ReadOnly Site As New HttpClient With {.BaseAddress = New Uri("http://127.0.0.1:8080/AF_Production_2010/")}

    <Fact>
    Public Sub PageLinksTheOneStyleSheet()
        ' A second stylesheet in the folder would be linked too if the host compiled the folder itself.
        Dim extra = AppContext.BaseDirectory & "../../../../src/App_Themes/LightBlueTheme/Extra.css"
        IO.File.WriteAllText(extra, "")
        Try
            Dim head = Site.GetStringAsync("Default.aspx").Result.Split("</head>")(0)
            Assert.Single(head.Split("<link").Skip(1))
            Assert.Contains("<link href=""App_Themes/LightBlueTheme/LightBlue.css"" type=""text/css"" rel=""stylesheet"" />", head)
        Finally
            IO.File.Delete(extra)
        End Try
        Site.GetAsync("App_Themes/LightBlueTheme/LightBlue.css").Result.EnsureSuccessStatusCode()
    End Sub
End Class
