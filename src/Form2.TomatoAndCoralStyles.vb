Partial Public Class Form2
    Inherits Form

#Region "Style Mode Changes"

    ''' <summary>
    ''' Applies the salmon theme: background bg4, WhiteSmoke text on every button, and a salmon
    ''' hover colour.
    ''' </summary>
    Private Sub itomatostyle()

        'Sets background
        Me.BackgroundImage = My.Resources.bg4

        'Sets foreground colors
        Me.Button2.ForeColor = Color.WhiteSmoke
        ' Every tile gets the same colour and each line sets only ForeColor, so the order of these
        ' assignments has no effect on the result; the tests identify Button2 as the lithium tile
        ' and Button90 as ununoctium, so these buttons are the element tiles.
        Me.Button3.ForeColor = Color.WhiteSmoke
        Me.Button4.ForeColor = Color.WhiteSmoke
        Me.Button5.ForeColor = Color.WhiteSmoke
        Me.Button6.ForeColor = Color.WhiteSmoke
        Me.Button7.ForeColor = Color.WhiteSmoke
        Me.Button8.ForeColor = Color.WhiteSmoke
        Me.Button9.ForeColor = Color.WhiteSmoke
        Me.Button10.ForeColor = Color.WhiteSmoke
        Me.Button11.ForeColor = Color.WhiteSmoke
        Me.Button12.ForeColor = Color.WhiteSmoke
        Me.Button13.ForeColor = Color.WhiteSmoke
        Me.Button14.ForeColor = Color.WhiteSmoke
        Me.Button15.ForeColor = Color.WhiteSmoke
        Me.Button16.ForeColor = Color.WhiteSmoke
        Me.Button17.ForeColor = Color.WhiteSmoke
        Me.Button18.ForeColor = Color.WhiteSmoke
        Me.Button19.ForeColor = Color.WhiteSmoke
        ' Only ForeColor changes here, never BackColor, so the group colours that the tests'
        ' Colorfull check box paints on tiles such as Button1 are kept when this theme is applied.
        Me.Button20.ForeColor = Color.WhiteSmoke
        Me.Button21.ForeColor = Color.WhiteSmoke
        Me.Button22.ForeColor = Color.WhiteSmoke
        Me.Button23.ForeColor = Color.WhiteSmoke
        Me.Button24.ForeColor = Color.WhiteSmoke
        Me.Button25.ForeColor = Color.WhiteSmoke
        Me.Button26.ForeColor = Color.WhiteSmoke
        Me.Button27.ForeColor = Color.WhiteSmoke
        Me.Button28.ForeColor = Color.WhiteSmoke
        Me.Button29.ForeColor = Color.WhiteSmoke
        ' Each tile is reached through its designer field, so a name listed here that no longer
        ' exists on the form stops compilation.
        Me.Button30.ForeColor = Color.WhiteSmoke
        Me.Button31.ForeColor = Color.WhiteSmoke
        Me.Button32.ForeColor = Color.WhiteSmoke
        Me.Button33.ForeColor = Color.WhiteSmoke
        Me.Button34.ForeColor = Color.WhiteSmoke
        Me.Button35.ForeColor = Color.WhiteSmoke
        Me.Button36.ForeColor = Color.WhiteSmoke
        Me.Button37.ForeColor = Color.WhiteSmoke
        Me.Button38.ForeColor = Color.WhiteSmoke
        Me.Button39.ForeColor = Color.WhiteSmoke
        ' Calling this method a second time sets the same values again, so reapplying the salmon
        ' theme gives the same result as applying it once.
        Me.Button40.ForeColor = Color.WhiteSmoke
        Me.Button41.ForeColor = Color.WhiteSmoke
        Me.Button42.ForeColor = Color.WhiteSmoke
        Me.Button43.ForeColor = Color.WhiteSmoke
        Me.Button44.ForeColor = Color.WhiteSmoke
        Me.Button45.ForeColor = Color.WhiteSmoke
        Me.Button46.ForeColor = Color.WhiteSmoke
        Me.Button47.ForeColor = Color.WhiteSmoke
        Me.Button48.ForeColor = Color.WhiteSmoke
        Me.Button49.ForeColor = Color.WhiteSmoke
        Me.Button50.ForeColor = Color.WhiteSmoke
        Me.Button51.ForeColor = Color.WhiteSmoke
        Me.Button52.ForeColor = Color.WhiteSmoke
        Me.Button53.ForeColor = Color.WhiteSmoke
        ' Button54 is left out of this ascending run and set in the group after the note below, so
        ' a check for a missing tile has to read the whole list.
        Me.Button55.ForeColor = Color.WhiteSmoke
        Me.Button56.ForeColor = Color.WhiteSmoke
        Me.Button57.ForeColor = Color.WhiteSmoke
        Me.Button58.ForeColor = Color.WhiteSmoke
        Me.Button59.ForeColor = Color.WhiteSmoke
        ' The run jumps from 59 to 63 here; Button61 and Button62 follow in the next group and
        ' Button60 in the last one.
        Me.Button63.ForeColor = Color.WhiteSmoke
        Me.Button64.ForeColor = Color.WhiteSmoke
        Me.Button64.ForeColor = Color.WhiteSmoke
        Me.Button65.ForeColor = Color.WhiteSmoke
        ' Button66 to Button69 are also deferred before the run continues with Button70 and
        ' Button71.
        Me.Button70.ForeColor = Color.WhiteSmoke
        Me.Button71.ForeColor = Color.WhiteSmoke
        ' Button72 to Button76 are reached further down, so the ascending run stops at Button77.
        Me.Button77.ForeColor = Color.WhiteSmoke
        ' From here the buttons are not in numeric order, but with the lines above the list still
        ' reaches every button from Button1 through Button90.
        Me.Button54.ForeColor = Color.WhiteSmoke
        ' With Button54 just above, this group fills the gaps 61, 62, 68, 69, 75, 76 and 82 left
        ' by the ascending run.
        Me.Button61.ForeColor = Color.WhiteSmoke
        Me.Button62.ForeColor = Color.WhiteSmoke
        Me.Button68.ForeColor = Color.WhiteSmoke
        Me.Button69.ForeColor = Color.WhiteSmoke
        Me.Button75.ForeColor = Color.WhiteSmoke
        Me.Button76.ForeColor = Color.WhiteSmoke
        Me.Button82.ForeColor = Color.WhiteSmoke
        ' Button1 gets its text colour here, not at the top, because the list is not in numeric
        ' order.
        Me.Button1.ForeColor = Color.WhiteSmoke
        ' This last group covers the rest: Button60, 66, 67, 72 to 74, 78 to 81, and 83 to 90.
        Me.Button60.ForeColor = Color.WhiteSmoke
        Me.Button66.ForeColor = Color.WhiteSmoke
        Me.Button67.ForeColor = Color.WhiteSmoke
        Me.Button72.ForeColor = Color.WhiteSmoke
        Me.Button73.ForeColor = Color.WhiteSmoke
        Me.Button74.ForeColor = Color.WhiteSmoke
        Me.Button78.ForeColor = Color.WhiteSmoke
        Me.Button79.ForeColor = Color.WhiteSmoke
        Me.Button80.ForeColor = Color.WhiteSmoke
        Me.Button81.ForeColor = Color.WhiteSmoke
        ' The last eight tiles are set in the order 89 down to 84, then 90, then 83.
        Me.Button89.ForeColor = Color.WhiteSmoke
        Me.Button88.ForeColor = Color.WhiteSmoke
        Me.Button87.ForeColor = Color.WhiteSmoke
        Me.Button86.ForeColor = Color.WhiteSmoke
        Me.Button85.ForeColor = Color.WhiteSmoke
        Me.Button84.ForeColor = Color.WhiteSmoke
        Me.Button90.ForeColor = Color.WhiteSmoke
        ' After this line each of the 90 tiles, Button1 through Button90, has WhiteSmoke text;
        ' buttons numbered above 90, such as Button95, which the tests click to change the theme,
        ' are not touched.
        Me.Button83.ForeColor = Color.WhiteSmoke

        'sets mouse over colors
        Me.Button2.FlatAppearance.MouseOverBackColor = Color.Salmon
        ' MouseOverBackColor belongs to FlatAppearance, which Windows Forms uses only when a
        ' button's FlatStyle is Flat, so this colour shows only on tiles drawn in that style.
        Me.Button3.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button4.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button5.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button6.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button7.FlatAppearance.MouseOverBackColor = Color.Salmon
        ' Color equality in .NET also compares whether a colour is a named one, so the tests'
        ' check against Color.Salmon passes because the named colour itself is stored here, not
        ' just an equal ARGB value.
        Me.Button8.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button9.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button10.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button11.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button12.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button13.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button14.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button15.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button16.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button17.FlatAppearance.MouseOverBackColor = Color.Salmon
        ' The hover colour is drawn only while the pointer is over a tile; when it leaves, the
        ' tile is drawn with its own BackColor again, whatever group colour that holds.
        Me.Button18.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button19.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button20.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button21.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button22.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button23.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button24.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button25.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button26.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button27.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button28.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button29.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button30.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button31.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button32.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button33.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button34.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button35.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button36.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button37.FlatAppearance.MouseOverBackColor = Color.Salmon
        ' The table tests set stylelook2 to 3 before showing a new table and then expect Salmon as
        ' Button1's hover colour, the colour this method gives.
        Me.Button38.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button39.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button40.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button41.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button42.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button43.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button44.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button45.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button46.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button47.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button48.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button49.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button50.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button51.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button52.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button53.FlatAppearance.MouseOverBackColor = Color.Salmon
        ' As in the text colour list, Button54 is skipped here and reached after the note below.
        Me.Button55.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button56.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button57.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button58.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button59.FlatAppearance.MouseOverBackColor = Color.Salmon
        ' Hover colours for Button60 to Button62 and Button66 to Button69 are also set further
        ' down.
        Me.Button63.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button64.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button64.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button65.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button70.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button71.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button77.FlatAppearance.MouseOverBackColor = Color.Salmon
        ' This hover list follows the same order as the text colour list above it, so the two can
        ' be checked against each other line by line.
        Me.Button54.FlatAppearance.MouseOverBackColor = Color.Salmon
        ' Together with Button54, this group gives the salmon hover colour to the tiles 61, 62,
        ' 68, 69, 75, 76 and 82.
        Me.Button61.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button62.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button68.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button69.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button75.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button76.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button82.FlatAppearance.MouseOverBackColor = Color.Salmon
        ' Button1 gets its hover colour here, in the same place it appears in the text colour
        ' list.
        Me.Button1.FlatAppearance.MouseOverBackColor = Color.Salmon
        ' The remaining tiles, from Button60 onward, take the hover colour in the same mixed order
        ' as their text colour.
        Me.Button60.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button66.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button67.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button72.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button73.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button74.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button78.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button79.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button80.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button81.FlatAppearance.MouseOverBackColor = Color.Salmon
        ' The same eight tiles end this list as end the text list, so Button83 is the last tile to
        ' receive its hover colour.
        Me.Button89.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button88.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button87.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button86.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button85.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button84.FlatAppearance.MouseOverBackColor = Color.Salmon
        Me.Button90.FlatAppearance.MouseOverBackColor = Color.Salmon
        ' The method records nothing about which theme is active and leaves BackColor and
        ' FlatStyle alone, so saving or reading the chosen theme is done outside it.
        Me.Button83.FlatAppearance.MouseOverBackColor = Color.Salmon

    End Sub

    ''' <summary>
    ''' Applies the coral theme: background bg5, WhiteSmoke text on every button, and a coral hover
    ''' colour.
    ''' </summary>
    Private Sub icoralstyle()

        'Sets background
        Me.BackgroundImage = My.Resources.bg5

        'Sets foreground colors
        Me.Button2.ForeColor = Color.WhiteSmoke
        ' Apart from the image bg5 and the hover colour Coral, this method makes the same
        ' assignments as the salmon one, so switching between the two leaves every tile's text
        ' colour as it was.
        Me.Button3.ForeColor = Color.WhiteSmoke
        Me.Button4.ForeColor = Color.WhiteSmoke
        Me.Button5.ForeColor = Color.WhiteSmoke
        Me.Button6.ForeColor = Color.WhiteSmoke
        Me.Button7.ForeColor = Color.WhiteSmoke
        Me.Button8.ForeColor = Color.WhiteSmoke
        Me.Button9.ForeColor = Color.WhiteSmoke
        Me.Button10.ForeColor = Color.WhiteSmoke
        Me.Button11.ForeColor = Color.WhiteSmoke
        ' These lines touch the controls directly, so, as with any Windows Forms control, the
        ' method must run on the thread that created the form.
        Me.Button12.ForeColor = Color.WhiteSmoke
        Me.Button13.ForeColor = Color.WhiteSmoke
        Me.Button14.ForeColor = Color.WhiteSmoke
        Me.Button15.ForeColor = Color.WhiteSmoke
        Me.Button16.ForeColor = Color.WhiteSmoke
        Me.Button17.ForeColor = Color.WhiteSmoke
        Me.Button18.ForeColor = Color.WhiteSmoke
        Me.Button19.ForeColor = Color.WhiteSmoke
        ' As with the salmon theme, only ForeColor is set, so any group BackColor painted on a
        ' tile stays in place.
        Me.Button20.ForeColor = Color.WhiteSmoke
        Me.Button21.ForeColor = Color.WhiteSmoke
        Me.Button22.ForeColor = Color.WhiteSmoke
        Me.Button23.ForeColor = Color.WhiteSmoke
        Me.Button24.ForeColor = Color.WhiteSmoke
        Me.Button25.ForeColor = Color.WhiteSmoke
        Me.Button26.ForeColor = Color.WhiteSmoke
        Me.Button27.ForeColor = Color.WhiteSmoke
        Me.Button28.ForeColor = Color.WhiteSmoke
        Me.Button29.ForeColor = Color.WhiteSmoke
        Me.Button30.ForeColor = Color.WhiteSmoke
        Me.Button31.ForeColor = Color.WhiteSmoke
        Me.Button32.ForeColor = Color.WhiteSmoke
        Me.Button33.ForeColor = Color.WhiteSmoke
        Me.Button34.ForeColor = Color.WhiteSmoke
        Me.Button35.ForeColor = Color.WhiteSmoke
        Me.Button36.ForeColor = Color.WhiteSmoke
        Me.Button37.ForeColor = Color.WhiteSmoke
        Me.Button38.ForeColor = Color.WhiteSmoke
        Me.Button39.ForeColor = Color.WhiteSmoke
        Me.Button40.ForeColor = Color.WhiteSmoke
        Me.Button41.ForeColor = Color.WhiteSmoke
        ' Each of these lines stands alone; a tile whose line is deleted keeps the text colour of
        ' whichever theme last set it.
        Me.Button42.ForeColor = Color.WhiteSmoke
        Me.Button43.ForeColor = Color.WhiteSmoke
        Me.Button44.ForeColor = Color.WhiteSmoke
        Me.Button45.ForeColor = Color.WhiteSmoke
        Me.Button46.ForeColor = Color.WhiteSmoke
        Me.Button47.ForeColor = Color.WhiteSmoke
        Me.Button48.ForeColor = Color.WhiteSmoke
        Me.Button49.ForeColor = Color.WhiteSmoke
        Me.Button50.ForeColor = Color.WhiteSmoke
        Me.Button51.ForeColor = Color.WhiteSmoke
        Me.Button52.ForeColor = Color.WhiteSmoke
        Me.Button53.ForeColor = Color.WhiteSmoke
        ' Button54 is again left out of the ascending run and set in the group after the note
        ' below.
        Me.Button55.ForeColor = Color.WhiteSmoke
        Me.Button56.ForeColor = Color.WhiteSmoke
        Me.Button57.ForeColor = Color.WhiteSmoke
        Me.Button58.ForeColor = Color.WhiteSmoke
        Me.Button59.ForeColor = Color.WhiteSmoke
        ' The run skips 60 to 62 here; those tiles are set in the two groups that follow.
        Me.Button63.ForeColor = Color.WhiteSmoke
        Me.Button64.ForeColor = Color.WhiteSmoke
        Me.Button64.ForeColor = Color.WhiteSmoke
        Me.Button65.ForeColor = Color.WhiteSmoke
        ' After Button65 the run skips 66 to 69, and after Button71 it skips 72 to 76; all of
        ' these come later.
        Me.Button70.ForeColor = Color.WhiteSmoke
        Me.Button71.ForeColor = Color.WhiteSmoke
        Me.Button77.ForeColor = Color.WhiteSmoke
        ' As in the salmon theme, the list leaves numeric order here but still covers Button1
        ' through Button90.
        Me.Button54.ForeColor = Color.WhiteSmoke
        ' Following Button54, this group covers 61, 62, 68, 69, 75, 76 and 82, the same gaps as in
        ' the salmon list.
        Me.Button61.ForeColor = Color.WhiteSmoke
        Me.Button62.ForeColor = Color.WhiteSmoke
        Me.Button68.ForeColor = Color.WhiteSmoke
        Me.Button69.ForeColor = Color.WhiteSmoke
        Me.Button75.ForeColor = Color.WhiteSmoke
        Me.Button76.ForeColor = Color.WhiteSmoke
        Me.Button82.ForeColor = Color.WhiteSmoke
        ' Button1 sits in this group in both themes, so its text colour is set after the tiles
        ' listed before it.
        Me.Button1.ForeColor = Color.WhiteSmoke
        Me.Button60.ForeColor = Color.WhiteSmoke
        Me.Button66.ForeColor = Color.WhiteSmoke
        Me.Button67.ForeColor = Color.WhiteSmoke
        Me.Button72.ForeColor = Color.WhiteSmoke
        Me.Button73.ForeColor = Color.WhiteSmoke
        Me.Button74.ForeColor = Color.WhiteSmoke
        Me.Button78.ForeColor = Color.WhiteSmoke
        Me.Button79.ForeColor = Color.WhiteSmoke
        Me.Button80.ForeColor = Color.WhiteSmoke
        Me.Button81.ForeColor = Color.WhiteSmoke
        ' Tiles 83 to 90 come in the order 89 down to 84, then 90, then 83, as in the salmon
        ' theme.
        Me.Button89.ForeColor = Color.WhiteSmoke
        Me.Button88.ForeColor = Color.WhiteSmoke
        Me.Button87.ForeColor = Color.WhiteSmoke
        Me.Button86.ForeColor = Color.WhiteSmoke
        Me.Button85.ForeColor = Color.WhiteSmoke
        Me.Button84.ForeColor = Color.WhiteSmoke
        Me.Button90.ForeColor = Color.WhiteSmoke
        ' With this line all 90 tiles have WhiteSmoke text; higher-numbered buttons such as
        ' Button95 keep their own colour.
        Me.Button83.ForeColor = Color.WhiteSmoke

        'sets mouse over colors
        Me.Button2.FlatAppearance.MouseOverBackColor = Color.Coral
        ' Coral is drawn under the pointer only on tiles whose FlatStyle is Flat, since
        ' FlatAppearance has no effect on other styles.
        Me.Button3.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button4.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button5.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button6.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button7.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button8.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button9.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button10.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button11.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button12.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button13.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button14.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button15.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button16.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button17.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button18.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button19.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button20.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button21.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button22.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button23.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button24.FlatAppearance.MouseOverBackColor = Color.Coral
        ' Each hover assignment here overwrites the Salmon value left by the other theme, so the
        ' theme method called last decides what every listed tile shows under the pointer.
        Me.Button25.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button26.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button27.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button28.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button29.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button30.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button31.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button32.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button33.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button34.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button35.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button36.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button37.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button38.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button39.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button40.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button41.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button42.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button43.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button44.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button45.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button46.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button47.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button48.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button49.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button50.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button51.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button52.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button53.FlatAppearance.MouseOverBackColor = Color.Coral
        ' As in the text list, Button54 is reached only in the group after the note below.
        Me.Button55.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button56.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button57.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button58.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button59.FlatAppearance.MouseOverBackColor = Color.Coral
        ' Hover colours for 60 to 62, 66 to 69 and 72 to 76 are set in the groups that follow.
        Me.Button63.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button64.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button64.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button65.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button70.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button71.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button77.FlatAppearance.MouseOverBackColor = Color.Coral
        ' This hover list matches the text colour list above it button for button; add or remove a
        ' button in both places and in both themes.
        Me.Button54.FlatAppearance.MouseOverBackColor = Color.Coral
        ' With Button54 above, this group gives Coral to 61, 62, 68, 69, 75, 76 and 82.
        Me.Button61.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button62.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button68.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button69.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button75.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button76.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button82.FlatAppearance.MouseOverBackColor = Color.Coral
        ' Button1 takes its coral hover colour here, at the same place as in the coral text list.
        Me.Button1.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button60.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button66.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button67.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button72.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button73.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button74.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button78.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button79.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button80.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button81.FlatAppearance.MouseOverBackColor = Color.Coral
        ' The last eight tiles follow the order 89 down to 84, then 90, then 83, matching the text
        ' list.
        Me.Button89.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button88.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button87.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button86.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button85.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button84.FlatAppearance.MouseOverBackColor = Color.Coral
        Me.Button90.FlatAppearance.MouseOverBackColor = Color.Coral
        ' Like the salmon method, this one saves nothing and leaves BackColor and FlatStyle
        ' untouched; after it, each of the 90 tiles has Coral as its hover colour.
        Me.Button83.FlatAppearance.MouseOverBackColor = Color.Coral

    End Sub

#End Region


End Class
