Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies the purple theme: background resource bg3, WhiteSmoke text and a MediumOrchid hover
    ''' colour on every button from Button1 to Button90. It runs on the form's controls, so call it
    ''' on the thread that created the form. Calling it again only reassigns the same values.
    ''' </summary>
    Private Sub ipurplestyle()
        ' The background is set first, but no later step reads it, so the order of the steps here
        ' has no effect on the result.
        Me.BackgroundImage = My.Resources.bg3


        ' WhiteSmoke is RGB 245, 245, 245, just below pure white. That keeps the text readable on
        ' the darker theme backgrounds.
        Button2.ForeColor = Color.WhiteSmoke
        ' Each name such as Button3 must resolve to a member of Form2, so removing a button from
        ' the form stops every line that names it, in both methods, from compiling. Each member
        ' must also hold a live button when this runs. Setting a property through a field that is
        ' still Nothing throws NullReferenceException, so call the method only after the form's
        ' controls have been created.
        Button3.ForeColor = Color.WhiteSmoke
        Button4.ForeColor = Color.WhiteSmoke
        Button5.ForeColor = Color.WhiteSmoke
        Button6.ForeColor = Color.WhiteSmoke
        Button7.ForeColor = Color.WhiteSmoke
        Button8.ForeColor = Color.WhiteSmoke
        ' Control.ForeColor follows the parent's colour only while it has not been set explicitly.
        ' After these assignments, a later change to Form2.ForeColor no longer recolours any of
        ' the listed buttons. Each button keeps WhiteSmoke until code sets its ForeColor again.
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
        Button46.ForeColor = Color.WhiteSmoke
        Button47.ForeColor = Color.WhiteSmoke
        Button48.ForeColor = Color.WhiteSmoke
        Button49.ForeColor = Color.WhiteSmoke
        Button50.ForeColor = Color.WhiteSmoke
        Button51.ForeColor = Color.WhiteSmoke
        Button52.ForeColor = Color.WhiteSmoke
        ' This block runs from Button2 through Button53 without a gap, 52 buttons. It then breaks
        ' the sequence: Button54 is set in the second group below, not here.
        Button53.ForeColor = Color.WhiteSmoke
        ' Button55 to Button59 add five more. By distinct name, this first block reaches 63
        ' buttons, the second group 9, the third 10, the fourth 6 and the last 2. That gives 63 +
        ' 9 + 10 + 6 + 2 = 90, which is how Button1 to Button90 are all reached.
        Button55.ForeColor = Color.WhiteSmoke
        Button56.ForeColor = Color.WhiteSmoke
        Button57.ForeColor = Color.WhiteSmoke
        Button58.ForeColor = Color.WhiteSmoke
        Button59.ForeColor = Color.WhiteSmoke
        ' Button60, Button61 and Button62 are skipped at this point. Button60 is set in the third
        ' group and the other two in the second. Searching only this block for a button number can
        ' therefore suggest, wrongly, that the button is never coloured.
        Button63.ForeColor = Color.WhiteSmoke
        Button64.ForeColor = Color.WhiteSmoke
        Button64.ForeColor = Color.WhiteSmoke
        Button65.ForeColor = Color.WhiteSmoke
        ' From here the block jumps further. Button66 to Button69 and Button72 to Button76 are set
        ' only in the later groups.
        Button70.ForeColor = Color.WhiteSmoke
        Button71.ForeColor = Color.WhiteSmoke
        Button77.ForeColor = Color.WhiteSmoke


        ' These groups are not in numeric order, but together with the block above they cover each
        ' of Button1 to Button90. A button added to the chart must be added to every block in both
        ' theme methods. Otherwise it keeps whatever colour it was given last.
        Button54.ForeColor = Color.WhiteSmoke
        Button61.ForeColor = Color.WhiteSmoke
        Button62.ForeColor = Color.WhiteSmoke
        Button68.ForeColor = Color.WhiteSmoke
        Button69.ForeColor = Color.WhiteSmoke
        Button75.ForeColor = Color.WhiteSmoke
        Button76.ForeColor = Color.WhiteSmoke
        Button82.ForeColor = Color.WhiteSmoke
        ' Button1 sits at the end of this nine-button group instead of at the head of the first
        ' block, which is why that block starts at Button2. Moving the line elsewhere in the
        ' method would change nothing visible, since each assignment stands alone.
        Button1.ForeColor = Color.WhiteSmoke

        ' This ten-button group holds numbers from 60 to 81. Together with the group above, it
        ' fills every gap the first block leaves between Button54 and Button82: 54, 60 to 62, 66
        ' to 69, 72 to 76 and 78 to 82.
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

        ' The descending order here does not matter, because each assignment touches only its own
        ' button.
        Button89.ForeColor = Color.WhiteSmoke
        ' Button84 to Button89 appear only in this group, and Button83 and Button90 only in the
        ' next. All of the range 83 to 90 is therefore set below this point, and none of it in the
        ' first block.
        Button88.ForeColor = Color.WhiteSmoke
        Button87.ForeColor = Color.WhiteSmoke
        Button86.ForeColor = Color.WhiteSmoke
        Button85.ForeColor = Color.WhiteSmoke
        Button84.ForeColor = Color.WhiteSmoke

        ' Button90 and Button83 close both ends of the run 84 to 89 above. Once Button83 is
        ' written, all 90 buttons have their text colour and the hover pass begins.
        Button90.ForeColor = Color.WhiteSmoke
        Button83.ForeColor = Color.WhiteSmoke

        ' MouseOverBackColor is part of FlatAppearance, and Windows Forms uses it only while a
        ' button's FlatStyle is Flat. This method does not set FlatStyle, so buttons in another
        ' style show no hover colour. MediumOrchid is RGB 186, 85, 211.
        Button2.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        ' The hover colour is stored even while a button's FlatStyle is not Flat. If code later
        ' switches a button to Flat, MediumOrchid shows on hover without calling this method
        ' again.
        Button3.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button4.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button5.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button6.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button7.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button8.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        ' Only MouseOverBackColor is written. MouseDownBackColor, BorderColor and BorderSize keep
        ' whatever values they had before, so a pressed button looks the same under either theme.
        Button9.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button10.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button11.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button12.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button13.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button14.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button15.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button16.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button17.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button18.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button19.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button20.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button21.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button22.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button23.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button24.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button25.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button26.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button27.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button28.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button29.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button30.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button31.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button32.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button33.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button34.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button35.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button36.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button37.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button38.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button39.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button40.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button41.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button42.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button43.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button44.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button45.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button46.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button47.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button48.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button49.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button50.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button51.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button52.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button53.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        ' As in the text block, Button54 is left for the second group. A button moved from one
        ' group to another must be moved in the ForeColor list and the hover list alike, or the
        ' two lists stop covering the same set.
        Button55.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button56.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button57.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button58.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button59.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        ' Button60 to Button62 are skipped here exactly as in the ForeColor block, and for the
        ' same reason: the later groups set them.
        Button63.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button64.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button64.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button65.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button70.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button71.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        ' Button77 ends the first hover block. Like its ForeColor twin, it leaves 18 numbers
        ' between Button54 and Button82 for the next two groups: eight in the second group besides
        ' Button1, and ten in the third.
        Button77.FlatAppearance.MouseOverBackColor = Color.MediumOrchid


        ' These three hover groups list the same buttons in the same order as the ForeColor groups
        ' above. Keeping them matched means every button that gets near-white text also gets the
        ' theme's hover colour.
        Button54.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        ' A button left out of a hover list still looks correct until the pointer rests on it.
        ' Checking this by eye therefore means hovering over each button, not just looking at the
        ' form.
        Button61.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button62.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button68.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button69.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button75.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button76.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button82.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        ' Button1 gets its hover colour here, in the same position it holds among the ForeColor
        ' groups.
        Button1.FlatAppearance.MouseOverBackColor = Color.MediumOrchid

        Button60.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button66.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button67.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button72.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button73.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button74.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button78.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button79.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button80.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button81.FlatAppearance.MouseOverBackColor = Color.MediumOrchid

        ' The descending order mirrors the fourth ForeColor group, which keeps the two lists easy
        ' to compare side by side.
        Button89.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button88.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button87.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button86.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button85.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        Button84.FlatAppearance.MouseOverBackColor = Color.MediumOrchid

        ' None of these writes paints at once. Each property change only invalidates its control,
        ' and painting waits until the UI thread returns to its message loop. The whole theme
        ' therefore appears in one step after the method ends, not button by button.
        Button90.FlatAppearance.MouseOverBackColor = Color.MediumOrchid
        ' After this line the form shows bg3, and Button1 to Button90 all have WhiteSmoke text and
        ' a MediumOrchid hover colour. BackColor, FlatStyle and every other property are left as
        ' they were before the call.
        Button83.FlatAppearance.MouseOverBackColor = Color.MediumOrchid

    End Sub

    ''' <summary>
    ''' Applies the grey theme: background resource bg7, WhiteSmoke text and a DarkGray hover colour
    ''' on the same buttons as ipurplestyle. Both themes write every property the other one writes.
    ''' Switching in either direction therefore leaves nothing from the previous theme, as long as
    ''' the two button lists stay identical.
    ''' </summary>
    Private Sub ifuturestyle()
        ' Every statement in this method matches ipurplestyle, except for bg7 in place of bg3 and
        ' DarkGray in place of MediumOrchid. A side-by-side comparison of the two methods should
        ' show only those substitutions. Any other difference means the button lists have drifted
        ' apart.
        Me.BackgroundImage = My.Resources.bg7


        ' The text colour is the same in both themes, so switching from purple to grey visibly
        ' changes only the background and the hover colour. Keep these lines anyway, so this theme
        ' does not rely on ipurplestyle having run first.
        Button2.ForeColor = Color.WhiteSmoke
        ' After either theme, a test such as Button2.ForeColor = Color.WhiteSmoke is true. The
        ' text colour therefore cannot tell which theme is active; only the background image and
        ' the hover colour differ.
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
        Button46.ForeColor = Color.WhiteSmoke
        Button47.ForeColor = Color.WhiteSmoke
        Button48.ForeColor = Color.WhiteSmoke
        Button49.ForeColor = Color.WhiteSmoke
        Button50.ForeColor = Color.WhiteSmoke
        Button51.ForeColor = Color.WhiteSmoke
        Button52.ForeColor = Color.WhiteSmoke
        Button53.ForeColor = Color.WhiteSmoke
        ' The same break as in the purple theme: Button54 is skipped here and set in the second
        ' group.
        Button55.ForeColor = Color.WhiteSmoke
        Button56.ForeColor = Color.WhiteSmoke
        Button57.ForeColor = Color.WhiteSmoke
        Button58.ForeColor = Color.WhiteSmoke
        Button59.ForeColor = Color.WhiteSmoke
        ' Button60 to Button62 are skipped here too. The later groups cover them, just as they do
        ' in ipurplestyle.
        Button63.ForeColor = Color.WhiteSmoke
        Button64.ForeColor = Color.WhiteSmoke
        Button64.ForeColor = Color.WhiteSmoke
        Button65.ForeColor = Color.WhiteSmoke
        Button70.ForeColor = Color.WhiteSmoke
        Button71.ForeColor = Color.WhiteSmoke
        ' Button77 ends the first text block. The remaining numbers between 54 and 90 come from
        ' the four groups below.
        Button77.ForeColor = Color.WhiteSmoke


        ' Same button grouping as the matching block in ipurplestyle. Any button added there must
        ' also be added here.
        Button54.ForeColor = Color.WhiteSmoke
        Button61.ForeColor = Color.WhiteSmoke
        Button62.ForeColor = Color.WhiteSmoke
        Button68.ForeColor = Color.WhiteSmoke
        Button69.ForeColor = Color.WhiteSmoke
        Button75.ForeColor = Color.WhiteSmoke
        Button76.ForeColor = Color.WhiteSmoke
        Button82.ForeColor = Color.WhiteSmoke
        ' Button1 is placed at the end of this group, as in the purple theme, so the two methods
        ' still line up statement for statement.
        Button1.ForeColor = Color.WhiteSmoke

        ' These ten buttons, 60 to 81, fill the gaps the first block leaves, together with the
        ' group above.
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

        ' The order is descending here as well. Each assignment sets only its own button, so the
        ' order does not affect the result.
        Button89.ForeColor = Color.WhiteSmoke
        Button88.ForeColor = Color.WhiteSmoke
        Button87.ForeColor = Color.WhiteSmoke
        Button86.ForeColor = Color.WhiteSmoke
        Button85.ForeColor = Color.WhiteSmoke
        Button84.ForeColor = Color.WhiteSmoke

        ' With Button90 and Button83 written, the text colour of all 90 buttons is set again.
        Button90.ForeColor = Color.WhiteSmoke
        Button83.ForeColor = Color.WhiteSmoke

        ' DarkGray is RGB 169, 169, 169, which is lighter than the named colour Gray (128, 128,
        ' 128). Near-white text over it has less contrast than over MediumOrchid. As in the purple
        ' theme, this colour appears only on buttons whose FlatStyle is Flat.
        Button2.FlatAppearance.MouseOverBackColor = Color.DarkGray
        ' Each write here replaces the MediumOrchid left behind by ipurplestyle. Compare the green
        ' channel, for example: WhiteSmoke's 245 is 160 above MediumOrchid's 85, but only 76 above
        ' DarkGray's 169.
        Button3.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button4.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button5.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button6.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button7.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button8.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button9.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button10.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button11.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button12.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button13.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button14.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button15.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button16.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button17.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button18.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button19.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button20.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button21.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button22.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button23.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button24.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button25.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button26.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button27.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button28.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button29.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button30.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button31.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button32.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button33.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button34.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button35.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button36.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button37.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button38.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button39.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button40.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button41.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button42.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button43.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button44.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button45.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button46.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button47.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button48.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button49.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button50.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button51.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button52.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button53.FlatAppearance.MouseOverBackColor = Color.DarkGray
        ' Button54 is skipped here, as in the matching hover block of ipurplestyle, and is set in
        ' the group further down.
        Button55.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button56.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button57.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button58.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button59.FlatAppearance.MouseOverBackColor = Color.DarkGray
        ' Button60 to Button62 wait for the later groups here as well.
        Button63.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button64.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button64.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button65.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button70.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button71.FlatAppearance.MouseOverBackColor = Color.DarkGray
        ' Button77 closes the first grey hover block. The 18 numbers still open between 54 and 82
        ' are set in the next two groups.
        Button77.FlatAppearance.MouseOverBackColor = Color.DarkGray


        ' This must match the ForeColor groups above. A button missing from only one list would
        ' show grey-theme text with the last hover colour it was given.
        Button54.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button61.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button62.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button68.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button69.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button75.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button76.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button82.FlatAppearance.MouseOverBackColor = Color.DarkGray
        ' Button1's hover colour is written here. If it were left out, Button1 alone would keep
        ' MediumOrchid after a switch from the purple theme.
        Button1.FlatAppearance.MouseOverBackColor = Color.DarkGray

        ' This group must stay identical to the third ForeColor group of this method and to both
        ' matching groups in ipurplestyle.
        Button60.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button66.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button67.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button72.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button73.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button74.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button78.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button79.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button80.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button81.FlatAppearance.MouseOverBackColor = Color.DarkGray

        ' The same descending run, 89 down to 84, as in the other three places it appears.
        Button89.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button88.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button87.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button86.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button85.FlatAppearance.MouseOverBackColor = Color.DarkGray
        Button84.FlatAppearance.MouseOverBackColor = Color.DarkGray

        Button90.FlatAppearance.MouseOverBackColor = Color.DarkGray
        ' After this last write, the form shows bg7, and Button1 to Button90 all have WhiteSmoke
        ' text and a DarkGray hover colour. Nothing else on the buttons or the form has been
        ' changed.
        Button83.FlatAppearance.MouseOverBackColor = Color.DarkGray
    End Sub

End Class
