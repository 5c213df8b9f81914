''' <summary>
''' Launches the site through start.sh on free ports, polls the Customize Fields page until it
''' answers, then checks the rendered markup and that both image sources are served. The polling
''' loop gives the site up to three minutes to come up. The Finally block always stops the process,
''' whether the assertions pass or fail.
''' </summary>
Public Class AddTemplatePageTest

    ' Starts the site as the README's start command does and reads the Customize Fields view from it.
    <Fact>
    Public Sub ServesCustomizeFieldsView()
        ' Climbs four directories from the test binary's folder to reach the folder that holds
        ' start.sh.
        Dim root = IO.Path.GetFullPath(IO.Path.Combine(AppContext.BaseDirectory, "..", "..", "..", ".."))
        Dim start As New ProcessStartInfo("bash", "start.sh") With {.WorkingDirectory = root}
        Dim port = FreePort()
        start.Environment("PORT") = port.ToString()
        start.Environment("FASTCGI_PORT") = FreePort().ToString()
        Dim pageUri As New Uri($"http://127.0.0.1:{port}/passwords/templates/add.aspx")
        Using site = Process.Start(start), http As New HttpClient()
            Try
                Dim page As String = Nothing
                Dim deadline = DateTime.Now.AddMinutes(3)
                Do Until page IsNot Nothing
                    Try
                        page = http.GetStringAsync(pageUri).Result
                    Catch ex As AggregateException When DateTime.Now < deadline AndAlso Not site.HasExited
                        Threading.Thread.Sleep(1000)
                    End Try
                Loop
                Assert.Contains("<div id=""CustomizeFieldsPage"">", page)
                Assert.Contains("id=""TitleCheckBox"" type=""checkbox""", page)
                Assert.Contains("name=""GenericField1Textbox""", page)
                Assert.Contains("name=""GenericField10Textbox""", page)
                Assert.Matches("<select name=""GenField10FieldType"" id=""GenField10FieldType"">\s*<option value=""Text"" selected=""selected"">", page)
                Assert.Matches("<div id=""RadioField10Settings"">[^<]*<textarea [^>]*id=""RadioField10Values""", page)
                Dim images = Text.RegularExpressions.Regex.Matches(page, "<img id=""(HintImage|Image18)"" src=""([^""]+)""")
                Assert.Equal(2, images.Count)
                For Each image As Text.RegularExpressions.Match In images
                    ' Each src is resolved against the page URI, so a relative path is fetched
                    ' from under /passwords/templates/.
                    Assert.Equal(HttpStatusCode.OK, http.GetAsync(New Uri(pageUri, image.Groups(2).Value)).Result.StatusCode)
                Next
            Finally
                ' Sends a plain kill signal first so the script can shut down; after 30 seconds,
                ' Kill(True) ends the whole process tree.
                Process.Start("kill", site.Id.ToString()).WaitForExit()
                If Not site.WaitForExit(30000) Then site.Kill(True)
            End Try
        End Using
    End Sub

    Private Shared Function FreePort() As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        ' Binding to port 0 makes the OS pick an unused port, which is read back before the
        ' listener releases it.
        FreePort = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
    End Function

End Class
