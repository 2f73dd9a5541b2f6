Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each theme button writes its own number into mylook2 before calling its style method. The
    ''' numbers follow the button order, from Button92 giving 2 to Button97 giving 7.
    ''' </summary>
    Private Sub Button92_Click(sender As System.Object, e As System.EventArgs) Handles Button92.Click
        ' The number is stored before the style method runs, so mylook2 already holds 2 while
        ' fielddevstyle executes. Keep this order if the style method or anything it triggers
        ' reads mylook2.
        mylook2 = 2
        fielddevstyle()
    End Sub

    Private Sub Button93_Click(sender As System.Object, e As System.EventArgs) Handles Button93.Click
        ' Each theme handler follows the same two steps with its own number and style method.
        ' Clicking two theme buttons in a row leaves mylook2 at the second button's number, and
        ' the second style is applied last.
        mylook2 = 3
        itomatostyle()
    End Sub

    Private Sub Button94_Click(sender As System.Object, e As System.EventArgs) Handles Button94.Click
        mylook2 = 4
        icoralstyle()
    End Sub

    Private Sub Button95_Click(sender As System.Object, e As System.EventArgs) Handles Button95.Click
        ' Button95 stores 5 and then applies ibluestyle. Adding a theme means writing the next
        ' unused number here and calling the new style method after the assignment.
        mylook2 = 5
        ibluestyle()
    End Sub

    Private Sub Button96_Click(sender As System.Object, e As System.EventArgs) Handles Button96.Click
        mylook2 = 6
        ipurplestyle()
    End Sub

    Private Sub Button97_Click(sender As System.Object, e As System.EventArgs) Handles Button97.Click
        ' Button97 is the last theme button. Across these six handlers, mylook2 only ever receives
        ' a whole number from 2 to 7.
        mylook2 = 7
        ifuturestyle()
    End Sub

    ''' <summary>
    ''' Returns to the main window. Form1 here is the form's default instance, so the same main
    ''' window comes back rather than a new one.
    ''' </summary>
    Private Sub Label183_Click(sender As System.Object, e As System.EventArgs) Handles Label183.Click
        ' Form1 refers to the default instance, and accessing it recreates the form if it had been
        ' disposed. Setting Visible and then calling Show both leave the main window visible, so
        ' either line alone would bring it back.
        Form1.Visible = True
        Form1.Show()
        ' Hiding instead of closing keeps this form instance and its current tile colours, so
        ' showing it again brings back the same state.
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Switches the group colours on the element tiles on or off.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' tilesColored records whether the group colours are on. Each branch flips it after painting,
        ' so repeated clicks alternate between colorfull and uncolorfull. If tilesColored starts False,
        ' the first click turns colouring on.
        If tilesColored = False Then
            ' This is the first-click path. The flag starts False, every group colour is painted,
            ' and the flag becomes True. The handler never reads CheckBox1.Checked, so the box and
            ' the tiles stay in step only while both start in matching states and nothing else
            ' flips one of them.
            colorfull()
            tilesColored = True
        ElseIf tilesColored = True Then
            ' A Boolean that is not False can only be True, so exactly one branch runs on each
            ' CheckedChanged event. Setting CheckBox1.Checked from code raises the same event and
            ' also flips the tiles.
            uncolorfull()
            tilesColored = False
        End If
    End Sub
    ''' <summary>
    ''' Paints every grouped tile with a fixed colour: green, red, blue (including Button1) and
    ''' purple. It writes only BackColor and never touches tilesColored. Calling it from elsewhere
    ''' leaves the flag False, so the next checkbox change would paint again instead of clearing.
    ''' </summary>
    Private Sub colorfull()
        ' This green, (153, 204, 0), is the same value that the hover handlers for Button2 through
        ' Button52 put into Picturecolor, so a tile and its hover swatch match. Change both places
        ' together or they will disagree.
        Button2.BackColor = Color.FromArgb(153, 204, 0)
        Button3.BackColor = Color.FromArgb(153, 204, 0)
        Button4.BackColor = Color.FromArgb(153, 204, 0)
        Button5.BackColor = Color.FromArgb(153, 204, 0)
        Button6.BackColor = Color.FromArgb(153, 204, 0)
        Button7.BackColor = Color.FromArgb(153, 204, 0)
        Button8.BackColor = Color.FromArgb(153, 204, 0)
        Button9.BackColor = Color.FromArgb(153, 204, 0)
        Button10.BackColor = Color.FromArgb(153, 204, 0)
        Button11.BackColor = Color.FromArgb(153, 204, 0)
        Button12.BackColor = Color.FromArgb(153, 204, 0)
        Button13.BackColor = Color.FromArgb(153, 204, 0)
        Button14.BackColor = Color.FromArgb(153, 204, 0)
        Button15.BackColor = Color.FromArgb(153, 204, 0)
        Button16.BackColor = Color.FromArgb(153, 204, 0)
        Button17.BackColor = Color.FromArgb(153, 204, 0)
        Button18.BackColor = Color.FromArgb(153, 204, 0)
        Button19.BackColor = Color.FromArgb(153, 204, 0)
        Button20.BackColor = Color.FromArgb(153, 204, 0)
        Button21.BackColor = Color.FromArgb(153, 204, 0)
        Button22.BackColor = Color.FromArgb(153, 204, 0)
        Button23.BackColor = Color.FromArgb(153, 204, 0)
        Button24.BackColor = Color.FromArgb(153, 204, 0)
        Button25.BackColor = Color.FromArgb(153, 204, 0)
        Button26.BackColor = Color.FromArgb(153, 204, 0)
        Button27.BackColor = Color.FromArgb(153, 204, 0)
        Button28.BackColor = Color.FromArgb(153, 204, 0)
        Button29.BackColor = Color.FromArgb(153, 204, 0)
        Button30.BackColor = Color.FromArgb(153, 204, 0)
        Button31.BackColor = Color.FromArgb(153, 204, 0)
        Button32.BackColor = Color.FromArgb(153, 204, 0)
        Button33.BackColor = Color.FromArgb(153, 204, 0)
        Button34.BackColor = Color.FromArgb(153, 204, 0)
        Button35.BackColor = Color.FromArgb(153, 204, 0)
        Button36.BackColor = Color.FromArgb(153, 204, 0)
        Button37.BackColor = Color.FromArgb(153, 204, 0)
        Button38.BackColor = Color.FromArgb(153, 204, 0)
        Button39.BackColor = Color.FromArgb(153, 204, 0)
        Button40.BackColor = Color.FromArgb(153, 204, 0)
        Button41.BackColor = Color.FromArgb(153, 204, 0)
        Button42.BackColor = Color.FromArgb(153, 204, 0)
        Button43.BackColor = Color.FromArgb(153, 204, 0)
        Button44.BackColor = Color.FromArgb(153, 204, 0)
        Button45.BackColor = Color.FromArgb(153, 204, 0)
        Button46.BackColor = Color.FromArgb(153, 204, 0)
        Button47.BackColor = Color.FromArgb(153, 204, 0)
        Button48.BackColor = Color.FromArgb(153, 204, 0)
        Button49.BackColor = Color.FromArgb(153, 204, 0)
        Button50.BackColor = Color.FromArgb(153, 204, 0)
        Button51.BackColor = Color.FromArgb(153, 204, 0)
        Button52.BackColor = Color.FromArgb(153, 204, 0)
        ' From Button53 onward the green list skips numbers, because those buttons belong to the
        ' groups below. For example, 54, 61 and 62 are red, 60, 66 and 67 are blue, and 68 and 69
        ' are red, up to Button82 in red.
        Button53.BackColor = Color.FromArgb(153, 204, 0)
        Button55.BackColor = Color.FromArgb(153, 204, 0)
        Button56.BackColor = Color.FromArgb(153, 204, 0)
        Button57.BackColor = Color.FromArgb(153, 204, 0)
        Button58.BackColor = Color.FromArgb(153, 204, 0)
        Button59.BackColor = Color.FromArgb(153, 204, 0)
        Button63.BackColor = Color.FromArgb(153, 204, 0)
        Button64.BackColor = Color.FromArgb(153, 204, 0)
        Button64.BackColor = Color.FromArgb(153, 204, 0)
        Button65.BackColor = Color.FromArgb(153, 204, 0)
        Button70.BackColor = Color.FromArgb(153, 204, 0)
        Button71.BackColor = Color.FromArgb(153, 204, 0)
        Button77.BackColor = Color.FromArgb(153, 204, 0)


        ' Red group, (255, 68, 68). None of these buttons appears in the green list above, so each
        ' button gets exactly one group colour.
        Button61.BackColor = Color.FromArgb(255, 68, 68)
        ' Button54 is the lowest-numbered red tile. Together with the green list, it fills
        ' Button53 to Button59 with no gap: 53 and 55 to 59 are green, and 54 is red.
        Button54.BackColor = Color.FromArgb(255, 68, 68)
        Button61.BackColor = Color.FromArgb(255, 68, 68)
        Button62.BackColor = Color.FromArgb(255, 68, 68)
        Button68.BackColor = Color.FromArgb(255, 68, 68)
        Button69.BackColor = Color.FromArgb(255, 68, 68)
        Button75.BackColor = Color.FromArgb(255, 68, 68)
        Button76.BackColor = Color.FromArgb(255, 68, 68)
        Button82.BackColor = Color.FromArgb(255, 68, 68)

        ' Button1 (hydrogen) is in this blue group, which is why its hover swatch uses (51, 181,
        ' 229) rather than the green used from Button2 onward.
        Button1.BackColor = Color.FromArgb(51, 181, 229)
        ' The blue, red and green lists interleave from Button60 to Button82. Moving a tile to
        ' another group means taking it out of one list, adding it to the other, and changing its
        ' hover swatch to match.
        Button60.BackColor = Color.FromArgb(51, 181, 229)
        Button66.BackColor = Color.FromArgb(51, 181, 229)
        Button67.BackColor = Color.FromArgb(51, 181, 229)
        Button72.BackColor = Color.FromArgb(51, 181, 229)
        Button73.BackColor = Color.FromArgb(51, 181, 229)
        Button74.BackColor = Color.FromArgb(51, 181, 229)
        Button78.BackColor = Color.FromArgb(51, 181, 229)
        Button79.BackColor = Color.FromArgb(51, 181, 229)
        Button80.BackColor = Color.FromArgb(51, 181, 229)
        Button81.BackColor = Color.FromArgb(51, 181, 229)

        ' Purple group, (170, 102, 204), covering Button84 to Button90. Like the other groups, it
        ' is cleared again in uncolorfull.
        Button89.BackColor = Color.FromArgb(170, 102, 204)
        ' The purple lines run from Button89 down to Button84 and then Button90. Each line writes
        ' a different control, and the repaint happens after the handler returns, so this order
        ' has no visible effect.
        Button88.BackColor = Color.FromArgb(170, 102, 204)
        Button87.BackColor = Color.FromArgb(170, 102, 204)
        Button86.BackColor = Color.FromArgb(170, 102, 204)
        Button85.BackColor = Color.FromArgb(170, 102, 204)
        Button84.BackColor = Color.FromArgb(170, 102, 204)
        Button90.BackColor = Color.FromArgb(170, 102, 204)
    End Sub


    ''' <summary>
    ''' Every button that colorfull paints must also be reset here, or it keeps its group colour
    ''' after colouring is switched off. A button named in neither method keeps whatever colour it
    ''' already had.
    ''' </summary>
    Private Sub uncolorfull()
        ' Transparent lets the parent's background show through the button, so the tiles carry no
        ' fixed colour of their own while colouring is off.
        Button1.BackColor = Color.Transparent
        ' The green block is reset first, in the same order as in colorfull, so the two methods
        ' can be compared line by line when a tile is added or moved.
        Button2.BackColor = Color.Transparent
        Button3.BackColor = Color.Transparent
        Button4.BackColor = Color.Transparent
        Button5.BackColor = Color.Transparent
        Button6.BackColor = Color.Transparent
        Button7.BackColor = Color.Transparent
        Button8.BackColor = Color.Transparent
        Button9.BackColor = Color.Transparent
        Button10.BackColor = Color.Transparent
        Button11.BackColor = Color.Transparent
        Button12.BackColor = Color.Transparent
        Button13.BackColor = Color.Transparent
        Button14.BackColor = Color.Transparent
        Button15.BackColor = Color.Transparent
        Button16.BackColor = Color.Transparent
        Button17.BackColor = Color.Transparent
        Button18.BackColor = Color.Transparent
        Button19.BackColor = Color.Transparent
        Button20.BackColor = Color.Transparent
        Button21.BackColor = Color.Transparent
        Button22.BackColor = Color.Transparent
        Button23.BackColor = Color.Transparent
        Button24.BackColor = Color.Transparent
        Button25.BackColor = Color.Transparent
        Button26.BackColor = Color.Transparent
        Button27.BackColor = Color.Transparent
        Button28.BackColor = Color.Transparent
        Button29.BackColor = Color.Transparent
        Button30.BackColor = Color.Transparent
        Button31.BackColor = Color.Transparent
        Button32.BackColor = Color.Transparent
        Button33.BackColor = Color.Transparent
        Button34.BackColor = Color.Transparent
        Button35.BackColor = Color.Transparent
        Button36.BackColor = Color.Transparent
        Button37.BackColor = Color.Transparent
        Button38.BackColor = Color.Transparent
        Button39.BackColor = Color.Transparent
        Button40.BackColor = Color.Transparent
        Button41.BackColor = Color.Transparent
        Button42.BackColor = Color.Transparent
        Button43.BackColor = Color.Transparent
        Button44.BackColor = Color.Transparent
        Button45.BackColor = Color.Transparent
        Button46.BackColor = Color.Transparent
        Button47.BackColor = Color.Transparent
        Button48.BackColor = Color.Transparent
        Button49.BackColor = Color.Transparent
        Button50.BackColor = Color.Transparent
        Button51.BackColor = Color.Transparent
        Button52.BackColor = Color.Transparent
        ' As in colorfull, the green reset skips 54, 60 to 62 and similar numbers. Those buttons
        ' are cleared in the red and blue blocks that follow.
        Button53.BackColor = Color.Transparent
        Button55.BackColor = Color.Transparent
        Button56.BackColor = Color.Transparent
        Button57.BackColor = Color.Transparent
        Button58.BackColor = Color.Transparent
        Button59.BackColor = Color.Transparent
        Button63.BackColor = Color.Transparent
        Button64.BackColor = Color.Transparent
        Button64.BackColor = Color.Transparent
        Button65.BackColor = Color.Transparent
        Button70.BackColor = Color.Transparent
        Button71.BackColor = Color.Transparent
        Button77.BackColor = Color.Transparent

        ' Every line in this method writes the same value, Transparent. The block order, and any
        ' button named in more than one block, make no difference to the final state.
        Button1.BackColor = Color.Transparent
        Button60.BackColor = Color.Transparent
        Button66.BackColor = Color.Transparent
        Button67.BackColor = Color.Transparent
        Button72.BackColor = Color.Transparent
        Button73.BackColor = Color.Transparent
        Button74.BackColor = Color.Transparent
        Button78.BackColor = Color.Transparent
        Button79.BackColor = Color.Transparent
        Button80.BackColor = Color.Transparent
        Button81.BackColor = Color.Transparent

        ' The red reset covers the same eight buttons that colorfull paints red: 54, 61, 62, 68,
        ' 69, 75, 76 and 82.
        Button54.BackColor = Color.Transparent
        Button61.BackColor = Color.Transparent
        Button62.BackColor = Color.Transparent
        Button68.BackColor = Color.Transparent
        Button69.BackColor = Color.Transparent
        Button75.BackColor = Color.Transparent
        Button76.BackColor = Color.Transparent
        Button82.BackColor = Color.Transparent

        Button1.BackColor = Color.Transparent
        Button60.BackColor = Color.Transparent
        Button66.BackColor = Color.Transparent
        Button67.BackColor = Color.Transparent
        Button72.BackColor = Color.Transparent
        Button73.BackColor = Color.Transparent
        Button74.BackColor = Color.Transparent
        Button78.BackColor = Color.Transparent
        Button79.BackColor = Color.Transparent
        Button80.BackColor = Color.Transparent
        Button81.BackColor = Color.Transparent

        ' The purple reset covers the seven buttons from Button84 to Button90, matching the purple
        ' block in colorfull.
        Button89.BackColor = Color.Transparent
        Button88.BackColor = Color.Transparent
        Button87.BackColor = Color.Transparent
        Button86.BackColor = Color.Transparent
        Button85.BackColor = Color.Transparent
        Button84.BackColor = Color.Transparent
        Button90.BackColor = Color.Transparent


    End Sub



    ''' <summary>
    ''' Each hover handler fills the info panel with fixed text. Nothing in these handlers clears
    ''' the panel, so it keeps showing the last element until the pointer rests on another tile.
    ''' MouseHover is raised only after the pointer has rested on the tile, not as soon as it
    ''' enters.
    ''' </summary>
    Private Sub Button1_MouseHover(sender As Object, e As System.EventArgs) Handles Button1.MouseHover
        ' Each hover handler writes all five outputs: symbol, name, number, mass and swatch. Once
        ' a hover is handled, the panel never shows a mix of two elements.
        Labelname.Text = "H"
        Labelfullname.Text = "Hydrogen"
        ' Labelname takes the symbol, Labelfullname the name, Labelan the atomic number and
        ' Labelam the mass, all as text.
        Labelan.Text = "1"
        ' Masses are kept as strings so they display exactly as written. Nothing here parses them,
        ' so the number of decimal places varies from element to element.
        Labelam.Text = "1.00794"
        ' The swatch is set on every hover whatever tilesColored is, so the panel shows the group
        ' colour even while the tiles are transparent.
        Picturecolor.BackColor = Color.FromArgb(51, 181, 229)
    End Sub

    ''' <summary>
    ''' Buttons are numbered down each column of the table. Button2 to Button7 run Li to Fr, Button8
    ''' to Button13 run Be to Ra, Button14 to Button17 run Sc, Y, Lu, Lr, and from Button18 each
    ''' column takes the next four numbers.
    ''' </summary>
    Private Sub Button2_MouseHover(sender As Object, e As System.EventArgs) Handles Button2.MouseHover
        Labelname.Text = "Li"
        Labelfullname.Text = "Lithium"
        ' Down this column, the atomic numbers rise by 8, 8, 18, 18 and 32: Li 3, Na 11, K 19, Rb
        ' 37, Cs 55, Fr 87. Each tile's number should be its upper neighbour's plus that step.
        Labelan.Text = "3"
        Labelam.Text = "6.941"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button3_MouseHover(sender As Object, e As System.EventArgs) Handles Button3.MouseHover
        Labelname.Text = "Na"
        Labelfullname.Text = "Sodium"
        Labelan.Text = "11"
        ' "22.989770" keeps its trailing zero because it is text. Stored as a Double, it would
        ' print as 22.98977.
        Labelam.Text = "22.989770"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button4_MouseHover(sender As Object, e As System.EventArgs) Handles Button4.MouseHover
        Labelname.Text = "K"
        Labelfullname.Text = "Potassium"
        ' K is 19, which is Na's 11 plus 8. This is the last step of 8 in the column; the two
        ' steps after it are 18.
        Labelan.Text = "19"
        Labelam.Text = "39.0983"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    ''' <summary>
    ''' Handler order in the file does not matter, since each handler is bound by its Handles
    ''' clause. Button6 (Cs) sitting ahead of Button5 (Rb) changes nothing.
    ''' </summary>
    Private Sub Button6_MouseHover(sender As Object, e As System.EventArgs) Handles Button6.MouseHover
        Labelname.Text = "Cs"
        Labelfullname.Text = "Caesium"
        ' Cs is 55, which is Rb's 37 (Button5) plus 18. The tile's place in the table comes from
        ' the Handles clause, not from where the method sits in the file.
        Labelan.Text = "55"
        Labelam.Text = "132.90545"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)

    End Sub

    Private Sub Button5_MouseHover(sender As Object, e As System.EventArgs) Handles Button5.MouseHover
        Labelname.Text = "Rb"
        Labelfullname.Text = "Rubidium"
        Labelan.Text = "37"
        Labelam.Text = "85.4678"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button7_MouseHover(sender As Object, e As System.EventArgs) Handles Button7.MouseHover
        Labelname.Text = "Fr"
        Labelfullname.Text = "Francium"
        ' Fr is 87, which is Cs's 55 plus 32, the largest step in this column.
        Labelan.Text = "87"
        Labelam.Text = "223.0197"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button8_MouseHover(sender As Object, e As System.EventArgs) Handles Button8.MouseHover
        ' Button8 starts the second column with Be 4. Each tile in Button8 to Button13 carries one
        ' more than its neighbour in Button2 to Button7: Mg 12 beside Na 11, Ca 20 beside K 19, Sr
        ' 38 beside Rb 37, Ba 56 beside Cs 55, and Ra 88 beside Fr 87.
        Labelname.Text = "Be"
        Labelfullname.Text = "Beryllium"
        Labelan.Text = "4"
        Labelam.Text = "9.012182"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button9_MouseHover(sender As Object, e As System.EventArgs) Handles Button9.MouseHover
        Labelname.Text = "Mg"
        Labelfullname.Text = "Magnesium"
        Labelan.Text = "12"
        ' "24.305" has three decimals while Be's mass has six. The label must be wide enough for
        ' the longest mass string here, "196.966569" in Button48, which has ten characters.
        Labelam.Text = "24.305"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button10_MouseHover(sender As Object, e As System.EventArgs) Handles Button10.MouseHover
        Labelname.Text = "Ca"
        Labelfullname.Text = "Calcium"
        Labelan.Text = "20"
        Labelam.Text = "40.078"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button11_MouseHover(sender As Object, e As System.EventArgs) Handles Button11.MouseHover
        Labelname.Text = "Sr"
        Labelfullname.Text = "Strontium"
        Labelan.Text = "38"
        Labelam.Text = "87.62"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button12_MouseHover(sender As Object, e As System.EventArgs) Handles Button12.MouseHover
        Labelname.Text = "Ba"
        Labelfullname.Text = "Barium"
        Labelan.Text = "56"
        Labelam.Text = "137.327"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button13_MouseHover(sender As Object, e As System.EventArgs) Handles Button13.MouseHover
        Labelname.Text = "Ra"
        Labelfullname.Text = "Radium"
        Labelan.Text = "88"
        Labelam.Text = "226.0254"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button14_MouseHover(sender As Object, e As System.EventArgs) Handles Button14.MouseHover
        ' Button14 to Button17 form a four-tile column. Sc 21 plus 18 gives Y 39, then two steps
        ' of 32 give Lu 71 and Lr 103.
        Labelname.Text = "Sc"
        Labelfullname.Text = "Scandium"
        Labelan.Text = "21"
        Labelam.Text = "44.955911"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button15_MouseHover(sender As Object, e As System.EventArgs) Handles Button15.MouseHover
        Labelname.Text = "Y"
        Labelfullname.Text = "Yttrium"
        Labelan.Text = "39"
        Labelam.Text = "88.90585"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button16_MouseHover(sender As Object, e As System.EventArgs) Handles Button16.MouseHover
        Labelname.Text = "Lu"
        Labelfullname.Text = "Lutetium"
        Labelan.Text = "71"
        Labelam.Text = "174.9668"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button17_MouseHover(sender As Object, e As System.EventArgs) Handles Button17.MouseHover
        Labelname.Text = "Lr"
        Labelfullname.Text = "Lawrencium"
        Labelan.Text = "103"
        ' Whole-number masses such as "262" appear with no decimal point, because the text is
        ' shown as it stands.
        Labelam.Text = "262"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    ''' <summary>
    ''' From Button18, the top tile of each four-tile column holds atomic numbers 22 to 30 in turn.
    ''' The top button is 18 + 4 × (Z − 22). For example, Fe 26 gives 18 + 16 = 34, and Zn 30 gives
    ''' 18 + 32 = 50.
    ''' </summary>
    Private Sub Button18_MouseHover(sender As Object, e As System.EventArgs) Handles Button18.MouseHover
        Labelname.Text = "Ti"
        Labelfullname.Text = "Titanium"
        Labelan.Text = "22"
        Labelam.Text = "47.867"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button19_MouseHover(sender As Object, e As System.EventArgs) Handles Button19.MouseHover
        ' The tile below the top adds 18: Zr 40 is Ti 22 plus 18. The next two rows each add 32:
        ' Hf 72 is 40 + 32, and Rf 104 is 72 + 32.
        Labelname.Text = "Zr"
        Labelfullname.Text = "Zirconium"
        Labelan.Text = "40"
        Labelam.Text = "91.224"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button20_MouseHover(sender As Object, e As System.EventArgs) Handles Button20.MouseHover
        Labelname.Text = "Hf"
        Labelfullname.Text = "Hafnium"
        Labelan.Text = "72"
        Labelam.Text = "178.49"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button21_MouseHover(sender As Object, e As System.EventArgs) Handles Button21.MouseHover
        Labelname.Text = "Rf"
        Labelfullname.Text = "Rutherfordium"
        Labelan.Text = "104"
        Labelam.Text = "261.1088"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button22_MouseHover(sender As Object, e As System.EventArgs) Handles Button22.MouseHover
        Labelname.Text = "V"
        Labelfullname.Text = "Vanadium"
        Labelan.Text = "23"
        Labelam.Text = "50.9415"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    ''' <summary>
    ''' For a tile in row r (0 to 3) under top number Z, the button is 18 + 4 × (Z − 22) + r. For
    ''' Nb, with Z 23 and r 1, that gives 18 + 4 + 1 = 23.
    ''' </summary>
    Private Sub Button23_MouseHover(sender As Object, e As System.EventArgs) Handles Button23.MouseHover
        Labelname.Text = "Nb"
        Labelfullname.Text = "Niobium"
        Labelan.Text = "41"
        Labelam.Text = "92.90638"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button24_MouseHover(sender As Object, e As System.EventArgs) Handles Button24.MouseHover
        Labelname.Text = "Ta"
        Labelfullname.Text = "Tantalum"
        Labelan.Text = "73"
        Labelam.Text = "180.94788"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button25_MouseHover(sender As Object, e As System.EventArgs) Handles Button25.MouseHover
        ' Db 105 is the bottom tile of the V column: Ta 73 plus 32. Its button is 18 + 4 × 1 + 3 =
        ' 25.
        Labelname.Text = "Db"
        Labelfullname.Text = "Dubnium"
        Labelan.Text = "105"
        Labelam.Text = "268.1141"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button26_MouseHover(sender As Object, e As System.EventArgs) Handles Button26.MouseHover
        Labelname.Text = "Cr"
        Labelfullname.Text = "Chromium"
        Labelan.Text = "24"
        Labelam.Text = "51.9961"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button27_MouseHover(sender As Object, e As System.EventArgs) Handles Button27.MouseHover
        Labelname.Text = "Mo"
        Labelfullname.Text = "Molybdenum"
        Labelan.Text = "42"
        ' "95.96" is shown with only two decimals because the text is displayed exactly as written
        ' here.
        Labelam.Text = "95.96"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button28_MouseHover(sender As Object, e As System.EventArgs) Handles Button28.MouseHover
        Labelname.Text = "W"
        Labelfullname.Text = "Tungsten"
        Labelan.Text = "74"
        Labelam.Text = "183.84"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button29_MouseHover(sender As Object, e As System.EventArgs) Handles Button29.MouseHover
        Labelname.Text = "Sg"
        Labelfullname.Text = "Seaborgium"
        ' Sg 106 is the bottom tile of the Cr column, Cr 24 plus 18 plus 32 plus 32. Its button is
        ' 18 + 4 × 2 + 3 = 29.
        Labelan.Text = "106"
        Labelam.Text = "269.1219"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button30_MouseHover(sender As Object, e As System.EventArgs) Handles Button30.MouseHover
        Labelname.Text = "Mn"
        Labelfullname.Text = "Manganese"
        Labelan.Text = "25"
        Labelam.Text = "54.938045"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button31_MouseHover(sender As Object, e As System.EventArgs) Handles Button31.MouseHover
        Labelname.Text = "Tc"
        Labelfullname.Text = "Technetium"
        Labelan.Text = "43"
        ' Tc's mass, "98", is a whole number even though Tc sits in the second row of the Mn
        ' column. Its button is 18 + 4 × 3 + 1 = 31.
        Labelam.Text = "98"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button32_MouseHover(sender As Object, e As System.EventArgs) Handles Button32.MouseHover
        Labelname.Text = "Re"
        Labelfullname.Text = "Rhenium"
        Labelan.Text = "75"
        Labelam.Text = "186.207"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button33_MouseHover(sender As Object, e As System.EventArgs) Handles Button33.MouseHover
        Labelname.Text = "Bh"
        Labelfullname.Text = "Bohrium"
        Labelan.Text = "107"
        ' Bh 107 is Re 75 plus 32. Its button is 18 + 4 × 3 + 3 = 33, the bottom of the Mn column.
        Labelam.Text = "270"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button34_MouseHover(sender As Object, e As System.EventArgs) Handles Button34.MouseHover
        Labelname.Text = "Fe"
        Labelfullname.Text = "Iron"
        Labelan.Text = "26"
        Labelam.Text = "55.845"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button35_MouseHover(sender As Object, e As System.EventArgs) Handles Button35.MouseHover
        Labelname.Text = "Ru"
        Labelfullname.Text = "Ruthenium"
        Labelan.Text = "44"
        Labelam.Text = "101.07"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button36_MouseHover(sender As Object, e As System.EventArgs) Handles Button36.MouseHover
        Labelname.Text = "Os"
        Labelfullname.Text = "Osmium"
        Labelan.Text = "76"
        Labelam.Text = "190.23"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button37_MouseHover(sender As Object, e As System.EventArgs) Handles Button37.MouseHover
        Labelname.Text = "Hs"
        Labelfullname.Text = "Hassium"
        Labelan.Text = "108"
        ' Hs 108 is the bottom tile of the Fe column. Its button is 18 + 4 × 4 + 3 = 37, which
        ' matches this handler.
        Labelam.Text = "269"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button38_MouseHover(sender As Object, e As System.EventArgs) Handles Button38.MouseHover
        Labelname.Text = "Co"
        Labelfullname.Text = "Cobalt"
        Labelan.Text = "27"
        Labelam.Text = "58.933195"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button39_MouseHover(sender As Object, e As System.EventArgs) Handles Button39.MouseHover
        Labelname.Text = "Rh"
        Labelfullname.Text = "Rhodium"
        Labelan.Text = "45"
        ' "102.90550" keeps its trailing zero because the mass is text, just as Na's mass does.
        Labelam.Text = "102.90550"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button40_MouseHover(sender As Object, e As System.EventArgs) Handles Button40.MouseHover
        Labelname.Text = "Ir"
        Labelfullname.Text = "Iridium"
        Labelan.Text = "77"
        Labelam.Text = "192.217"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button41_MouseHover(sender As Object, e As System.EventArgs) Handles Button41.MouseHover
        Labelname.Text = "Mt"
        Labelfullname.Text = "Meitnerium"
        Labelan.Text = "109"
        ' Mt 109 is the bottom tile of the Co column, whose top Co 27 sits at Button38. The
        ' formula gives 18 + 4 × 5 + 3 = 41.
        Labelam.Text = "278"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button42_MouseHover(sender As Object, e As System.EventArgs) Handles Button42.MouseHover
        Labelname.Text = "Ni"
        Labelfullname.Text = "Nickel"
        Labelan.Text = "28"
        Labelam.Text = "58.6934"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button43_MouseHover(sender As Object, e As System.EventArgs) Handles Button43.MouseHover
        Labelname.Text = "Pd"
        Labelfullname.Text = "Palladium"
        Labelan.Text = "46"
        Labelam.Text = "106.42"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button44_MouseHover(sender As Object, e As System.EventArgs) Handles Button44.MouseHover
        Labelname.Text = "Pt"
        Labelfullname.Text = "Platinum"
        Labelan.Text = "78"
        Labelam.Text = "195.084"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button45_MouseHover(sender As Object, e As System.EventArgs) Handles Button45.MouseHover
        Labelname.Text = "Ds"
        Labelfullname.Text = "Darmstadtium"
        Labelan.Text = "110"
        ' Ds 110 is the bottom tile of the Ni column, whose top Ni 28 sits at Button42. The
        ' formula gives 18 + 4 × 6 + 3 = 45.
        Labelam.Text = "281"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button46_MouseHover(sender As Object, e As System.EventArgs) Handles Button46.MouseHover
        Labelname.Text = "Cu"
        Labelfullname.Text = "Copper"
        Labelan.Text = "29"
        Labelam.Text = "63.546"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button47_MouseHover(sender As Object, e As System.EventArgs) Handles Button47.MouseHover
        Labelname.Text = "Ag"
        Labelfullname.Text = "Silver"
        Labelan.Text = "47"
        Labelam.Text = "107.8682"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button48_MouseHover(sender As Object, e As System.EventArgs) Handles Button48.MouseHover
        Labelname.Text = "Au"
        Labelfullname.Text = "Gold"
        Labelan.Text = "79"
        Labelam.Text = "196.966569"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button49_MouseHover(sender As Object, e As System.EventArgs) Handles Button49.MouseHover
        ' Rg and Ds both show "281". Each tile keeps its own mass string, so equal values do not
        ' interfere with each other.
        Labelname.Text = "Rg"
        Labelfullname.Text = "Roentgenium"
        Labelan.Text = "111"
        Labelam.Text = "281"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button50_MouseHover(sender As Object, e As System.EventArgs) Handles Button50.MouseHover
        ' Zn 30 tops the last column covered by these handlers, at Button50 (18 + 4 × 8). Button51
        ' and Button52 follow below it.
        Labelname.Text = "Zn"
        Labelfullname.Text = "Zinc"
        Labelan.Text = "30"
        Labelam.Text = "65.38"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button51_MouseHover(sender As Object, e As System.EventArgs) Handles Button51.MouseHover
        Labelname.Text = "Cd"
        Labelfullname.Text = "Cadmium"
        Labelan.Text = "48"
        Labelam.Text = "112.411"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button52_MouseHover(sender As Object, e As System.EventArgs) Handles Button52.MouseHover
        Labelname.Text = "Hg"
        Labelfullname.Text = "Mercury"
        Labelan.Text = "80"
        ' Hg 80 is Cd 48 plus 32, and Cd 48 is Zn 30 plus 18, the same steps down the column seen
        ' from Button18 on. Button52 is the last tile whose hover text these handlers set.
        Labelam.Text = "200.59"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub



End Class
