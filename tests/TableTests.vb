''' <summary>
''' Checks how the table window fits into the program: moving between Form1 and the table, what
''' closing either window does to the program and to the theme saved in Settings.stylelook2, how a
''' theme restyles the tiles, and what hovering or clicking a tile shows. Each test builds a new
''' table with ShowTable inside Run and reaches controls by designer name through Find.
''' </summary>
Public Class TableTests

    <Fact>
    Sub Form1LeadsToTheTableAndFullsizeLeadsBack()
        Run(Sub()
                Dim table = ShowTable()
                Assert.True(table.Visible)
                Assert.False(Forms.Form1.Visible)

                Raise(Find(Of Label)(table, "Label183"), "Click")
                Assert.True(Forms.Form1.Visible)
                Assert.False(table.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub ClosingTheTableOtherwiseThanByItsButtonEndsTheProgram()
        Run(Sub()
                Dim table = ShowTable()
                Dim main = Forms.Form1
                table.Close()
                ' Closing the table by any means other than its own button must end the program,
                ' which the test detects through Form1 being disposed.
                Assert.True(main.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Sub ClosingTheMainWindowAfterFullsizeSavesTheTheme()
        Run(Sub()
                Dim table = ShowTable()
                ' Button95 picks theme 5, and closing Form1 after going back through Label183 must
                ' store that value.
                Find(Of Button)(table, "Button95").PerformClick()
                Raise(Find(Of Label)(table, "Label183"), "Click")
                Forms.Form1.Close()
                Assert.Equal(5, Settings.stylelook2)
            End Sub)
    End Sub

    <Fact>
    Sub ThemeRestylesTilesAndIsSavedForTheNextTable()
        Run(Sub()
                Dim table = ShowTable()
                Find(Of Button)(table, "Button95").PerformClick()
                Dim tile = Find(Of Button)(table, "Button1")
                Assert.Equal(Color.WhiteSmoke, tile.ForeColor)
                Assert.Equal(Color.CornflowerBlue, tile.FlatAppearance.MouseOverBackColor)

                Dim main = Forms.Form1
                ' PictureBox1 closes the table; both windows end up disposed and theme 5 is saved,
                ' so the next table is built with new tile instances and restyled from the
                ' setting.
                Raise(Find(Of PictureBox)(table, "PictureBox1"), "Click")
                Assert.True(table.IsDisposed)
                Assert.True(main.IsDisposed)
                Assert.Equal(5, Settings.stylelook2)

                table = ShowTable()
                Assert.NotSame(tile, Find(Of Button)(table, "Button1"))
                Assert.Equal(Color.CornflowerBlue, Find(Of Button)(table, "Button1").FlatAppearance.MouseOverBackColor)
            End Sub)
    End Sub

    <Fact>
    Sub ClosingWithoutPickingKeepsTheSavedTheme()
        Run(Sub()
                ' Storing 3 before the table is shown makes it start with the salmon hover colour,
                ' and a plain Close must not overwrite the stored 3.
                Settings.stylelook2 = 3
                Dim table = ShowTable()
                Assert.Equal(Color.Salmon, Find(Of Button)(table, "Button1").FlatAppearance.MouseOverBackColor)
                table.Close()
                Assert.Equal(3, Settings.stylelook2)
            End Sub)
    End Sub

    <Fact>
    Sub HoveringATileFillsTheInfoPanel()
        Run(Sub()
                Dim table = ShowTable()
                Raise(Find(Of Button)(table, "Button2"), "MouseHover")
                Assert.Equal("Li", Find(Of Label)(table, "Labelname").Text)
                Assert.Equal("Lithium", Find(Of Label)(table, "Labelfullname").Text)
                Assert.Equal("3", Find(Of Label)(table, "Labelan").Text)
                ' Atomic mass is compared as the text 6.941, so the label's number formatting is
                ' part of what is tested.
                Assert.Equal("6.941", Find(Of Label)(table, "Labelam").Text)
                Assert.Equal(Color.FromArgb(153, 204, 0), Find(Of PictureBox)(table, "Picturecolor").BackColor)

                ' Rb (Button5) sits in Sr's row, and Cs (Button6) in Ba's.
                Assert.Equal(Find(Of Button)(table, "Button11").Top, Find(Of Button)(table, "Button5").Top)
                Assert.Equal(Find(Of Button)(table, "Button12").Top, Find(Of Button)(table, "Button6").Top)
            End Sub)
    End Sub

    <Fact>
    Sub ClickingATileShowsItsArticle()
        Run(Sub()
                Dim table = ShowTable()
                Assert.False(Find(Of Panel)(table, "Panelwhat").Visible)
                Find(Of Button)(table, "Button90").PerformClick()
                Assert.True(Find(Of Panel)(table, "Panelwhat").Visible)
                ' Clicking a tile opens the article panel Panelwhat on the element's mobile
                ' Wikipedia page, as Address reports.
                Assert.Equal("http://en.m.wikipedia.org/wiki/Ununoctium", Address(table))
            End Sub)
    End Sub
End Class
