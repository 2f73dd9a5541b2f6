Partial Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies the theme that pairs background image bg1 with white-smoke button text and a
    ''' lime-green hover colour. It sets Button1 through Button90, every number in that range, and
    ''' nothing else on the form. fielddevstyle sets the same three kinds of property on the same
    ''' buttons, so switching either way fully overwrites the other theme. A property or button set
    ''' in only one of the two methods would keep whatever value the previous theme left on it. Like
    ''' all Windows Forms control access, this must run on the UI thread.
    ''' </summary>
    Private Sub igreenstyle()

        ' Keep the text and hover colours below matched to this image. The other theme pairs bg6
        ' with black text and a gold hover colour.
        Me.BackgroundImage = My.Resources.bg1
        ' The button list is not in numeric order. After Button53 it goes through 55–59 and 63–65,
        ' then picks up 54, the remaining 60s to 80s, Button1 and 83–90 further down. Search for a
        ' name anywhere in the list before adding it. Add a new button to all four lists, text and
        ' hover in both methods, so that both themes reach it.
        Button2.ForeColor = Color.WhiteSmoke
        ' Button2 through Button53 run without a gap here, 52 buttons in all. The block has 91
        ' assignments for 90 distinct buttons. That is 52 in this run, 5 for Button55 to Button59,
        ' and 34 in the scattered groups below, with Button64 counted twice, so ticking off 1 to
        ' 90 is the way to check coverage.
        Button3.ForeColor = Color.WhiteSmoke
        Button4.ForeColor = Color.WhiteSmoke
        Button5.ForeColor = Color.WhiteSmoke
        Button6.ForeColor = Color.WhiteSmoke
        Button7.ForeColor = Color.WhiteSmoke
        Button8.ForeColor = Color.WhiteSmoke
        Button9.ForeColor = Color.WhiteSmoke
        Button10.ForeColor = Color.WhiteSmoke
        Button11.ForeColor = Color.WhiteSmoke
        Button12.ForeColor = Color.WhiteSmoke
        Button13.ForeColor = Color.WhiteSmoke
        Button14.ForeColor = Color.WhiteSmoke
        Button15.ForeColor = Color.WhiteSmoke
        Button16.ForeColor = Color.WhiteSmoke
        Button17.ForeColor = Color.WhiteSmoke
        Button18.ForeColor = Color.WhiteSmoke
        Button19.ForeColor = Color.WhiteSmoke
        ' Setting ForeColor on a button stops it from following the form's ForeColor. ForeColor is
        ' an ambient property, and a control inherits it from its parent only while its own value
        ' is unset. After either theme has run, a change to the form's ForeColor no longer reaches
        ' any of these buttons.
        Button20.ForeColor = Color.WhiteSmoke
        Button21.ForeColor = Color.WhiteSmoke
        Button22.ForeColor = Color.WhiteSmoke
        Button23.ForeColor = Color.WhiteSmoke
        Button24.ForeColor = Color.WhiteSmoke
        Button25.ForeColor = Color.WhiteSmoke
        Button26.ForeColor = Color.WhiteSmoke
        Button27.ForeColor = Color.WhiteSmoke
        Button28.ForeColor = Color.WhiteSmoke
        Button29.ForeColor = Color.WhiteSmoke
        Button30.ForeColor = Color.WhiteSmoke
        Button31.ForeColor = Color.WhiteSmoke
        Button32.ForeColor = Color.WhiteSmoke
        Button33.ForeColor = Color.WhiteSmoke
        Button34.ForeColor = Color.WhiteSmoke
        ' No assignment here reads the result of another, so their order has no effect on the
        ' final colours. Only which buttons are named decides the outcome.
        Button35.ForeColor = Color.WhiteSmoke
        Button36.ForeColor = Color.WhiteSmoke
        Button37.ForeColor = Color.WhiteSmoke
        Button38.ForeColor = Color.WhiteSmoke
        Button39.ForeColor = Color.WhiteSmoke
        Button40.ForeColor = Color.WhiteSmoke
        Button41.ForeColor = Color.WhiteSmoke
        Button42.ForeColor = Color.WhiteSmoke
        Button43.ForeColor = Color.WhiteSmoke
        Button44.ForeColor = Color.WhiteSmoke
        Button45.ForeColor = Color.WhiteSmoke
        ' Each assignment asks the button to redraw, but the painting waits until the UI thread
        ' gets back to its message loop after this method returns. The user therefore sees all 90
        ' buttons and the new background change together, not one at a time.
        Button46.ForeColor = Color.WhiteSmoke
        Button47.ForeColor = Color.WhiteSmoke
        Button48.ForeColor = Color.WhiteSmoke
        Button49.ForeColor = Color.WhiteSmoke
        Button50.ForeColor = Color.WhiteSmoke
        Button51.ForeColor = Color.WhiteSmoke
        Button52.ForeColor = Color.WhiteSmoke
        Button53.ForeColor = Color.WhiteSmoke
        Button55.ForeColor = Color.WhiteSmoke
        Button56.ForeColor = Color.WhiteSmoke
        Button57.ForeColor = Color.WhiteSmoke
        Button58.ForeColor = Color.WhiteSmoke
        Button59.ForeColor = Color.WhiteSmoke
        Button63.ForeColor = Color.WhiteSmoke
        Button64.ForeColor = Color.WhiteSmoke
        ' Button64 is named on two lines in a row. The second write stores the same WhiteSmoke
        ' value, so the button ends as it would after one write, and the distinct count stays at
        ' 90.
        Button64.ForeColor = Color.WhiteSmoke
        Button65.ForeColor = Color.WhiteSmoke
        Button70.ForeColor = Color.WhiteSmoke
        Button71.ForeColor = Color.WhiteSmoke
        Button77.ForeColor = Color.WhiteSmoke
        ' Button54 is left out between Button53 and Button55 above and is set here instead. It is
        ' the 65th assignment of the block, so searching for its name is quicker than scanning the
        ' 50s to confirm it is covered.
        Button54.ForeColor = Color.WhiteSmoke
        Button61.ForeColor = Color.WhiteSmoke
        Button62.ForeColor = Color.WhiteSmoke
        Button68.ForeColor = Color.WhiteSmoke
        Button69.ForeColor = Color.WhiteSmoke
        Button75.ForeColor = Color.WhiteSmoke
        Button76.ForeColor = Color.WhiteSmoke
        Button82.ForeColor = Color.WhiteSmoke
        ' Button1 is set here, not at the head of the list.
        Button1.ForeColor = Color.WhiteSmoke
        ' This tail takes 60, 66, 67, 72 to 74 and 78 to 81. It then runs 89 down to 84, followed
        ' by 90 and 83, which covers every number the earlier groups left out.
        Button60.ForeColor = Color.WhiteSmoke
        Button66.ForeColor = Color.WhiteSmoke
        Button67.ForeColor = Color.WhiteSmoke
        Button72.ForeColor = Color.WhiteSmoke
        Button73.ForeColor = Color.WhiteSmoke
        Button74.ForeColor = Color.WhiteSmoke
        Button78.ForeColor = Color.WhiteSmoke
        Button79.ForeColor = Color.WhiteSmoke
        Button80.ForeColor = Color.WhiteSmoke
        Button81.ForeColor = Color.WhiteSmoke
        ' For the top of the range, 89 down to 84 gives six buttons, and 90 and 83 bring the group
        ' to eight. Together with Button82 above, that completes the numbers above 81.
        Button89.ForeColor = Color.WhiteSmoke
        Button88.ForeColor = Color.WhiteSmoke
        Button87.ForeColor = Color.WhiteSmoke
        Button86.ForeColor = Color.WhiteSmoke
        Button85.ForeColor = Color.WhiteSmoke
        Button84.ForeColor = Color.WhiteSmoke
        Button90.ForeColor = Color.WhiteSmoke
        ' Button83 is the last text-colour write. After it, every button from 1 to 90 has
        ' WhiteSmoke text whatever colour it held before, because no assignment depends on a
        ' button's current value.
        Button83.ForeColor = Color.WhiteSmoke

        ' FlatAppearance colours take effect only when a button's FlatStyle is Flat. A button with
        ' another style shows no hover colour from this block but still takes the text colour
        ' above. This block follows the same button order as the ForeColor block, so comparing the
        ' two line by line shows whether a button has one setting but not the other.
        Button2.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        ' Each button has its own FlatAppearance object, so the hover colour must be written to
        ' each button. Setting it on one button leaves every other button's hover colour as it
        ' was.
        Button3.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button4.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button5.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button6.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button7.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button8.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button9.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button10.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button11.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button12.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button13.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button14.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button15.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button16.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button17.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button18.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button19.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button20.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button21.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button22.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        ' MouseOverBackColor is shown only while the pointer is over the button. At rest the
        ' button shows its normal BackColor, which neither theme sets, so the resting background
        ' comes from whatever value the button already had.
        Button23.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button24.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button25.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button26.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button27.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button28.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button29.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button30.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button31.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button32.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button33.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button34.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button35.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button36.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button37.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button38.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button39.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button40.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button41.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button42.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        ' MouseDownBackColor is not set in either theme, so the colour a button shows while
        ' pressed stays the same under both. Only the hover colour differs between the two themes.
        Button43.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button44.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button45.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button46.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button47.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button48.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button49.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button50.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button51.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button52.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button53.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button55.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button56.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button57.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button58.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button59.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button63.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button64.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        ' As in the text block, Button64 gets the same LimeGreen twice. This keeps the block at 91
        ' lines and its positions aligned with the ForeColor block.
        Button64.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button65.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button70.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button71.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button77.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        ' Button54 is the 65th assignment here, just as in the ForeColor block, so both of its
        ' settings sit at matching positions.
        Button54.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button61.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button62.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button68.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button69.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button75.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button76.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button82.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        ' Button1 is the 73rd assignment in this block and in the ForeColor block. It gets both
        ' its text colour and its hover colour even though neither list starts with it.
        Button1.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button60.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button66.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button67.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button72.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button73.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button74.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button78.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button79.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button80.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button81.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        ' This is the same descending run from 89 to 84, then 90 and 83. It ends the block at the
        ' 91st write.
        Button89.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button88.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button87.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button86.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button85.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button84.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        Button90.FlatAppearance.MouseOverBackColor = Color.LimeGreen
        ' Only control properties change here. Nothing on the form records which theme was applied
        ' last, so any code that needs to know must keep track of it itself.
        Button83.FlatAppearance.MouseOverBackColor = Color.LimeGreen

    End Sub

    ''' <summary>
    ''' Applies the theme that pairs bg6 with black text and a gold hover colour. It mirrors
    ''' igreenstyle button for button, and the two must stay in step. Neither method resets anything
    ''' to a default, so a button left out of one keeps the colours the other last set.
    ''' </summary>
    Private Sub fielddevstyle()

        ' Keep the text and hover colours below matched to this image, as igreenstyle does with
        ' bg1.
        Me.BackgroundImage = My.Resources.bg6
        ' Black text goes to the same Button1–Button90 set as the white-smoke text in igreenstyle,
        ' in the same order.
        Button2.ForeColor = Color.Black
        ' Both themes set ForeColor on the same 90 buttons. Calling this method after igreenstyle
        ' turns every WhiteSmoke label black, and calling it twice in a row just stores Black
        ' again with no further effect.
        Button3.ForeColor = Color.Black
        Button4.ForeColor = Color.Black
        Button5.ForeColor = Color.Black
        Button6.ForeColor = Color.Black
        Button7.ForeColor = Color.Black
        Button8.ForeColor = Color.Black
        Button9.ForeColor = Color.Black
        Button10.ForeColor = Color.Black
        Button11.ForeColor = Color.Black
        Button12.ForeColor = Color.Black
        Button13.ForeColor = Color.Black
        Button14.ForeColor = Color.Black
        Button15.ForeColor = Color.Black
        Button16.ForeColor = Color.Black
        Button17.ForeColor = Color.Black
        Button18.ForeColor = Color.Black
        Button19.ForeColor = Color.Black
        Button20.ForeColor = Color.Black
        Button21.ForeColor = Color.Black
        Button22.ForeColor = Color.Black
        Button23.ForeColor = Color.Black
        Button24.ForeColor = Color.Black
        Button25.ForeColor = Color.Black
        Button26.ForeColor = Color.Black
        ' As a worked example, Button25 under the green theme has WhiteSmoke text and a LimeGreen
        ' hover. After this method it has Black text from this block and a Gold hover from the
        ' next, and the form shows bg6, with nothing of the green theme left on it.
        Button27.ForeColor = Color.Black
        Button28.ForeColor = Color.Black
        Button29.ForeColor = Color.Black
        Button30.ForeColor = Color.Black
        Button31.ForeColor = Color.Black
        Button32.ForeColor = Color.Black
        Button33.ForeColor = Color.Black
        Button34.ForeColor = Color.Black
        Button35.ForeColor = Color.Black
        Button36.ForeColor = Color.Black
        Button37.ForeColor = Color.Black
        Button38.ForeColor = Color.Black
        Button39.ForeColor = Color.Black
        Button40.ForeColor = Color.Black
        Button41.ForeColor = Color.Black
        Button42.ForeColor = Color.Black
        Button43.ForeColor = Color.Black
        Button44.ForeColor = Color.Black
        Button45.ForeColor = Color.Black
        Button46.ForeColor = Color.Black
        Button47.ForeColor = Color.Black
        Button48.ForeColor = Color.Black
        Button49.ForeColor = Color.Black
        Button50.ForeColor = Color.Black
        Button51.ForeColor = Color.Black
        Button52.ForeColor = Color.Black
        ' Button53 ends the run without a gap. Button54 still appears after Button77, at the same
        ' 65th position as in igreenstyle.
        Button53.ForeColor = Color.Black
        Button55.ForeColor = Color.Black
        Button56.ForeColor = Color.Black
        Button57.ForeColor = Color.Black
        Button58.ForeColor = Color.Black
        Button59.ForeColor = Color.Black
        Button63.ForeColor = Color.Black
        Button64.ForeColor = Color.Black
        ' Button64 is written twice with Black. The result is the same as one write, and the line
        ' count matches the white-smoke block.
        Button64.ForeColor = Color.Black
        Button65.ForeColor = Color.Black
        Button70.ForeColor = Color.Black
        Button71.ForeColor = Color.Black
        Button77.ForeColor = Color.Black
        Button54.ForeColor = Color.Black
        Button61.ForeColor = Color.Black
        Button62.ForeColor = Color.Black
        Button68.ForeColor = Color.Black
        Button69.ForeColor = Color.Black
        Button75.ForeColor = Color.Black
        Button76.ForeColor = Color.Black
        Button82.ForeColor = Color.Black
        ' Button1 is again the 73rd assignment, so it matches its place in every other block.
        Button1.ForeColor = Color.Black
        Button60.ForeColor = Color.Black
        Button66.ForeColor = Color.Black
        Button67.ForeColor = Color.Black
        Button72.ForeColor = Color.Black
        Button73.ForeColor = Color.Black
        Button74.ForeColor = Color.Black
        Button78.ForeColor = Color.Black
        Button79.ForeColor = Color.Black
        Button80.ForeColor = Color.Black
        Button81.ForeColor = Color.Black
        Button89.ForeColor = Color.Black
        Button88.ForeColor = Color.Black
        Button87.ForeColor = Color.Black
        Button86.ForeColor = Color.Black
        Button85.ForeColor = Color.Black
        Button84.ForeColor = Color.Black
        Button90.ForeColor = Color.Black
        ' Button83 closes the text block after 91 writes covering 90 buttons. At this point every
        ' button has black text but still has the LimeGreen hover the previous theme may have
        ' left.
        Button83.ForeColor = Color.Black

        ' Gold replaces lime green on every button that igreenstyle colours. As there, the hover
        ' colour has effect only on buttons whose FlatStyle is Flat.
        Button2.FlatAppearance.MouseOverBackColor = Color.Gold
        ' Text and hover colours are set in separate passes, so for a moment each button has black
        ' text with the old hover colour. No repaint runs before the method returns, so that mixed
        ' state is never drawn.
        Button3.FlatAppearance.MouseOverBackColor = Color.Gold
        Button4.FlatAppearance.MouseOverBackColor = Color.Gold
        Button5.FlatAppearance.MouseOverBackColor = Color.Gold
        Button6.FlatAppearance.MouseOverBackColor = Color.Gold
        Button7.FlatAppearance.MouseOverBackColor = Color.Gold
        Button8.FlatAppearance.MouseOverBackColor = Color.Gold
        Button9.FlatAppearance.MouseOverBackColor = Color.Gold
        Button10.FlatAppearance.MouseOverBackColor = Color.Gold
        Button11.FlatAppearance.MouseOverBackColor = Color.Gold
        Button12.FlatAppearance.MouseOverBackColor = Color.Gold
        Button13.FlatAppearance.MouseOverBackColor = Color.Gold
        Button14.FlatAppearance.MouseOverBackColor = Color.Gold
        Button15.FlatAppearance.MouseOverBackColor = Color.Gold
        Button16.FlatAppearance.MouseOverBackColor = Color.Gold
        Button17.FlatAppearance.MouseOverBackColor = Color.Gold
        Button18.FlatAppearance.MouseOverBackColor = Color.Gold
        Button19.FlatAppearance.MouseOverBackColor = Color.Gold
        Button20.FlatAppearance.MouseOverBackColor = Color.Gold
        Button21.FlatAppearance.MouseOverBackColor = Color.Gold
        Button22.FlatAppearance.MouseOverBackColor = Color.Gold
        Button23.FlatAppearance.MouseOverBackColor = Color.Gold
        Button24.FlatAppearance.MouseOverBackColor = Color.Gold
        Button25.FlatAppearance.MouseOverBackColor = Color.Gold
        Button26.FlatAppearance.MouseOverBackColor = Color.Gold
        Button27.FlatAppearance.MouseOverBackColor = Color.Gold
        Button28.FlatAppearance.MouseOverBackColor = Color.Gold
        Button29.FlatAppearance.MouseOverBackColor = Color.Gold
        Button30.FlatAppearance.MouseOverBackColor = Color.Gold
        Button31.FlatAppearance.MouseOverBackColor = Color.Gold
        Button32.FlatAppearance.MouseOverBackColor = Color.Gold
        Button33.FlatAppearance.MouseOverBackColor = Color.Gold
        Button34.FlatAppearance.MouseOverBackColor = Color.Gold
        Button35.FlatAppearance.MouseOverBackColor = Color.Gold
        Button36.FlatAppearance.MouseOverBackColor = Color.Gold
        Button37.FlatAppearance.MouseOverBackColor = Color.Gold
        Button38.FlatAppearance.MouseOverBackColor = Color.Gold
        Button39.FlatAppearance.MouseOverBackColor = Color.Gold
        Button40.FlatAppearance.MouseOverBackColor = Color.Gold
        Button41.FlatAppearance.MouseOverBackColor = Color.Gold
        Button42.FlatAppearance.MouseOverBackColor = Color.Gold
        ' Each button is referenced directly by name, so renaming or deleting one stops both
        ' methods from compiling at that name rather than failing at run time.
        Button43.FlatAppearance.MouseOverBackColor = Color.Gold
        Button44.FlatAppearance.MouseOverBackColor = Color.Gold
        Button45.FlatAppearance.MouseOverBackColor = Color.Gold
        Button46.FlatAppearance.MouseOverBackColor = Color.Gold
        Button47.FlatAppearance.MouseOverBackColor = Color.Gold
        Button48.FlatAppearance.MouseOverBackColor = Color.Gold
        Button49.FlatAppearance.MouseOverBackColor = Color.Gold
        Button50.FlatAppearance.MouseOverBackColor = Color.Gold
        Button51.FlatAppearance.MouseOverBackColor = Color.Gold
        Button52.FlatAppearance.MouseOverBackColor = Color.Gold
        Button53.FlatAppearance.MouseOverBackColor = Color.Gold
        Button55.FlatAppearance.MouseOverBackColor = Color.Gold
        Button56.FlatAppearance.MouseOverBackColor = Color.Gold
        Button57.FlatAppearance.MouseOverBackColor = Color.Gold
        Button58.FlatAppearance.MouseOverBackColor = Color.Gold
        Button59.FlatAppearance.MouseOverBackColor = Color.Gold
        Button63.FlatAppearance.MouseOverBackColor = Color.Gold
        Button64.FlatAppearance.MouseOverBackColor = Color.Gold
        Button64.FlatAppearance.MouseOverBackColor = Color.Gold
        Button65.FlatAppearance.MouseOverBackColor = Color.Gold
        Button70.FlatAppearance.MouseOverBackColor = Color.Gold
        Button71.FlatAppearance.MouseOverBackColor = Color.Gold
        Button77.FlatAppearance.MouseOverBackColor = Color.Gold
        ' Button54 takes the 65th position here too. Each of the four blocks can be laid side by
        ' side and compared entry by entry.
        Button54.FlatAppearance.MouseOverBackColor = Color.Gold
        Button61.FlatAppearance.MouseOverBackColor = Color.Gold
        Button62.FlatAppearance.MouseOverBackColor = Color.Gold
        Button68.FlatAppearance.MouseOverBackColor = Color.Gold
        Button69.FlatAppearance.MouseOverBackColor = Color.Gold
        Button75.FlatAppearance.MouseOverBackColor = Color.Gold
        Button76.FlatAppearance.MouseOverBackColor = Color.Gold
        Button82.FlatAppearance.MouseOverBackColor = Color.Gold
        ' Button1 gets its Gold hover at the 73rd position, matching its Black text above.
        Button1.FlatAppearance.MouseOverBackColor = Color.Gold
        Button60.FlatAppearance.MouseOverBackColor = Color.Gold
        Button66.FlatAppearance.MouseOverBackColor = Color.Gold
        Button67.FlatAppearance.MouseOverBackColor = Color.Gold
        Button72.FlatAppearance.MouseOverBackColor = Color.Gold
        Button73.FlatAppearance.MouseOverBackColor = Color.Gold
        Button74.FlatAppearance.MouseOverBackColor = Color.Gold
        Button78.FlatAppearance.MouseOverBackColor = Color.Gold
        Button79.FlatAppearance.MouseOverBackColor = Color.Gold
        Button80.FlatAppearance.MouseOverBackColor = Color.Gold
        Button81.FlatAppearance.MouseOverBackColor = Color.Gold
        Button89.FlatAppearance.MouseOverBackColor = Color.Gold
        Button88.FlatAppearance.MouseOverBackColor = Color.Gold
        Button87.FlatAppearance.MouseOverBackColor = Color.Gold
        Button86.FlatAppearance.MouseOverBackColor = Color.Gold
        Button85.FlatAppearance.MouseOverBackColor = Color.Gold
        Button84.FlatAppearance.MouseOverBackColor = Color.Gold
        Button90.FlatAppearance.MouseOverBackColor = Color.Gold
        ' After this last write, all 90 buttons have black text and a Gold hover, and the form
        ' shows bg6. This is the exact counterpart of the state igreenstyle leaves.
        Button83.FlatAppearance.MouseOverBackColor = Color.Gold

    End Sub

End Class
