''' <summary>
''' Drives a freshly shown table window through its menu controls and checks the visible outcome.
''' Each test runs its body inside Run, gets a new window from ShowTable, reaches controls by their
''' designer names through Find, and fires them with Raise or PerformClick. The outcome is then read
''' from control colours and visibility, the window state, or the page address that Address reports
''' for the article panel. The tests depend only on these control names, so renaming a control in
''' the designer breaks them.
''' </summary>
Public Class MenuTests

    <Fact>
    Sub ColorfullPaintsAndClearsTheGroupColours()
        Run(Sub()
                Dim table = ShowTable()
                Dim colorfull = Find(Of CheckBox)(table, "CheckBox1")
                colorfull.Checked = True
                ' 51, 181, 229 is the group colour expected on Button1 while Colorfull is checked;
                ' unchecking must restore Transparent rather than the theme colour.
                Assert.Equal(Color.FromArgb(51, 181, 229), Find(Of Button)(table, "Button1").BackColor)
                colorfull.Checked = False
                Assert.Equal(Color.Transparent, Find(Of Button)(table, "Button1").BackColor)
            End Sub)
    End Sub

    <Fact>
    Sub AppIconHidesAndShowsTheMenu()
        Run(Sub()
                Dim table = ShowTable()
                Dim menu = Find(Of Panel)(table, "Panelstyle")
                Assert.True(menu.Visible)
                Raise(Find(Of PictureBox)(table, "PictureBoxapp"), "Click")
                Assert.False(menu.Visible)
                Raise(Find(Of PictureBox)(table, "PictureBoxapp"), "Click")
                Assert.True(menu.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub LegendOpensItsGroupAndKeepsItsColour()
        Run(Sub()
                Dim table = ShowTable()
                ' Oxygen's swatch shows the non-metal colour, which the legend keeps after a hover.
                Dim nonmetal = Find(Of Label)(table, "Label188")
                Raise(nonmetal, "MouseHover")
                Raise(nonmetal, "MouseLeave")
                ' Hovering the oxygen tile after the legend's hover and leave shows whether the
                ' legend left its own colour as it was, because the tile's swatch must still match
                ' it.
                Raise(Find(Of Button)(table, "Button72"), "MouseHover")
                Assert.Equal(nonmetal.BackColor, Find(Of PictureBox)(table, "Picturecolor").BackColor)

                Dim inert = Find(Of Label)(table, "Label190")
                Raise(inert, "MouseHover")
                Assert.Equal(Color.DarkGray, inert.BackColor)
                Raise(inert, "MouseLeave")
                ' The leave must put back 170, 102, 204 in place of the DarkGray hover colour.
                Assert.Equal(Color.FromArgb(170, 102, 204), inert.BackColor)
                Raise(inert, "Click")
                Assert.True(Find(Of Panel)(table, "Panelwhat").Visible)
                Assert.Equal("http://en.m.wikipedia.org/wiki/Noble_gas", Address(table))
            End Sub)
    End Sub

    <Fact>
    Sub FacebookOpensItsPage()
        Run(Sub()
                Dim table = ShowTable()
                Raise(Find(Of Label)(table, "Label186"), "Click")
                Assert.True(Find(Of Panel)(table, "Panelwhat").Visible)
                Assert.Equal("http://m.facebook.com", Address(table))
            End Sub)
    End Sub

    <Fact>
    Sub ArticleCloseUncoversTheTable()
        Run(Sub()
                Dim table = ShowTable()
                Find(Of Button)(table, "Button1").PerformClick()
                Raise(Find(Of PictureBox)(table, "PictureBox7"), "Click")
                Assert.False(Find(Of Panel)(table, "Panelwhat").Visible)
            End Sub)
    End Sub

    <Fact>
    Sub MiniMinimizesTheTable()
        Run(Sub()
                Dim table = ShowTable()
                Raise(Find(Of PictureBox)(table, "PictureBox3"), "Click")
                ' The window manager minimizes the window a moment later.
                For wait = 1 To 50
                    ' The loop polls up to 50 times at 100 ms, about five seconds, pumping
                    ' messages with DoEvents so the minimize can be processed before the final
                    ' assertion.
                    If table.WindowState = FormWindowState.Minimized Then Exit For
                    Application.DoEvents()
                    Threading.Thread.Sleep(100)
                Next
                Assert.Equal(FormWindowState.Minimized, table.WindowState)
            End Sub)
    End Sub
End Class
