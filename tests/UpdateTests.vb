''' <summary>
''' Checks Form2's update check from start to end: each test sets UpdateUrl in My.Settings, opens
''' the table through Form1's button with ShowTable, then reads Panel15 or the address Form2 asked
''' for. Serve answers just one request, and Run gives each test its own thread and reloads settings
''' after it, so tests share neither forms nor settings.
''' </summary>
Public Class UpdateTests

    <Fact>
    Sub NewerPublishedVersionShowsTheUpdatePanel()
        Run(Sub()
                Settings("UpdateUrl") = Serve("99.0.1" & vbLf)
                Assert.True(Find(Of Panel)(ShowTable(), "Panel15").Visible)
            End Sub)
    End Sub

    <Theory>
    <InlineData("0.9")>
    <InlineData("<html>not a version</html>")>
    Sub OlderOrUnreadableVersionLeavesThePanelHidden(answer As String)
        Run(Sub()
                Settings("UpdateUrl") = Serve(answer)
                Assert.False(Find(Of Panel)(ShowTable(), "Panel15").Visible)
            End Sub)
    End Sub

    <Fact>
    Sub NoAnswerLeavesThePanelHiddenAndTheTableLoads()
        Run(Sub()
                ' FreePort stops its probe listener before returning, so nothing listens on this
                ' port and the request fails.
                Settings("UpdateUrl") = "http://localhost:" & FreePort() & "/version.txt"
                Dim table = ShowTable()
                Assert.True(table.Visible)
                Assert.False(Find(Of Panel)(table, "Panel15").Visible)
            End Sub)
    End Sub

    <Fact>
    Sub DownloadOpensTheDownloadPage()
        Run(Sub()
                Settings("UpdateUrl") = Serve("99.0")
                ' Nothing serves port 8000; the test only compares the address Form2 keeps in its
                ' enurl field.
                Settings("DownloadUrl") = "http://localhost:8000/download"
                Dim table = ShowTable()
                Find(Of Button)(table, "Button98").PerformClick()
                Assert.True(Find(Of Panel)(table, "Panelwhat").Visible)
                Assert.Equal("http://localhost:8000/download", Address(table))
            End Sub)
    End Sub
End Class
