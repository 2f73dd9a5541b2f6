Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each WithEvents field is wrapped in a property whose setter moves any Handles-clause
    ''' handlers from the old Button to the new one, so assigning another button to the field keeps
    ''' those handlers working. A field holds Nothing until a button is assigned to it, and
    ''' ibluestyle reads these fields without checking, so it must run only after they hold buttons,
    ''' or it raises NullReferenceException.
    ''' </summary>
    Friend WithEvents Button62 As Button
    ''' <summary>
    ''' Friend makes these fields reachable from any code in the same assembly, so code outside
    ''' Form2 can also change the ForeColor and hover colors that ibluestyle sets, and the last
    ''' assignment wins.
    ''' </summary>
    Friend WithEvents Button65 As Button
    Friend WithEvents Button61 As Button
    Friend WithEvents Button66 As Button
    Friend WithEvents Button60 As Button
    Friend WithEvents Button90 As Button
    Friend WithEvents Button67 As Button
    Friend WithEvents Button59 As Button
    Friend WithEvents Button68 As Button
    Friend WithEvents Button58 As Button
    Friend WithEvents Button69 As Button
    Friend WithEvents Button57 As Button
    Friend WithEvents Button70 As Button
    ''' <summary>
    ''' The order of these declarations does not set tab order, drawing order or position. Those
    ''' come from each button's own properties and its place in the Controls collection, so
    ''' reordering these lines changes nothing on screen.
    ''' </summary>
    Friend WithEvents Button1 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button56 As Button
    Friend WithEvents Button71 As Button
    Friend WithEvents Button55 As Button
    Friend WithEvents Button72 As Button
    Friend WithEvents Button73 As Button
    Friend WithEvents Button74 As Button
    Friend WithEvents Button75 As Button
    Friend WithEvents Button76 As Button
    Friend WithEvents Button77 As Button
    Friend WithEvents Button78 As Button
    Friend WithEvents Button79 As Button
    Friend WithEvents Button80 As Button
    Friend WithEvents Button84 As Button
    Friend WithEvents Button85 As Button
    Friend WithEvents Button89 As Button
    Friend WithEvents Button81 As Button
    Friend WithEvents Button86 As Button
    Friend WithEvents Button82 As Button
    Friend WithEvents Button87 As Button
    Friend WithEvents Button88 As Button
    Friend WithEvents Button83 As Button
    ''' <summary>
    ''' Button25 and Button21 are declared like the buttons above and are themed in both lists of
    ''' ibluestyle, each at its numeric place in the ordered run.
    ''' </summary>
    Friend WithEvents Button25 As Button
    Friend WithEvents Button21 As Button

    ''' <summary>
    ''' Applies the blue theme to the form: the background picture, the text color and the hover
    ''' color for all ninety declared buttons, Button1 through Button90. It only sets properties and
    ''' never records or restores earlier values, so switching to another theme means setting the
    ''' same properties on the same buttons again. Calling it more than once leaves the same result.
    ''' </summary>
    Private Sub ibluestyle()

        ' My.Resources.bg2 loads the image from the embedded resources each time it is read, so
        ' every call assigns a newly loaded picture rather than reusing the one already shown.
        Me.BackgroundImage = My.Resources.bg2
        ' WhiteSmoke is RGB(245, 245, 245), just below pure white. This list reaches every
        ' declared button. A button added to the form later keeps its designer text color unless
        ' it is added here and to the hover list below.
        Button2.ForeColor = Color.WhiteSmoke
        ' Control properties may only be set on the thread that created the form. Setting
        ' ForeColor invalidates the button, so each line queues a repaint, and Windows merges them
        ' into painting that runs after the method returns to the message loop.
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
        ' ForeColor is an ambient property. A button that never had its own ForeColor follows the
        ' form's ForeColor, but once it is set here that link is broken, and a later change to
        ' Me.ForeColor no longer reaches these buttons.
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
        ' A disabled button draws its text in the system's grayed color, so WhiteSmoke shows only
        ' while the button is enabled. Re-enabling a button brings this color back without calling
        ' ibluestyle again.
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
        ' Button54 is not skipped. It is set in the unordered run further down, and the hover list
        ' below keeps it in the same place.
        Button55.ForeColor = Color.WhiteSmoke
        Button56.ForeColor = Color.WhiteSmoke
        Button57.ForeColor = Color.WhiteSmoke
        Button58.ForeColor = Color.WhiteSmoke
        Button59.ForeColor = Color.WhiteSmoke
        ' After Button59 the ordered run jumps to Button63. Button60, Button61 and Button62 are
        ' set in the unordered run below. To confirm that a button is covered, search for its
        ' number instead of scanning this run.
        Button63.ForeColor = Color.WhiteSmoke
        Button64.ForeColor = Color.WhiteSmoke
        Button64.ForeColor = Color.WhiteSmoke
        Button65.ForeColor = Color.WhiteSmoke
        ' Button66 to Button69 and Button72 to Button76 are also set in the unordered run below.
        ' Only Button70, Button71 and Button77 from that range appear here.
        Button70.ForeColor = Color.WhiteSmoke
        Button71.ForeColor = Color.WhiteSmoke
        Button77.ForeColor = Color.WhiteSmoke
        ' From here the buttons are no longer in numeric order. Each assignment is independent, so
        ' the order has no visible effect. The hover list below follows the same sequence, so the
        ' two lists can be checked against each other line by line.
        Button54.ForeColor = Color.WhiteSmoke
        Button61.ForeColor = Color.WhiteSmoke
        Button62.ForeColor = Color.WhiteSmoke
        Button68.ForeColor = Color.WhiteSmoke
        Button69.ForeColor = Color.WhiteSmoke
        Button75.ForeColor = Color.WhiteSmoke
        Button76.ForeColor = Color.WhiteSmoke
        Button82.ForeColor = Color.WhiteSmoke
        ' Button1, the lowest number, appears only here, in the middle of the unordered run, and
        ' at the matching place in the hover list.
        Button1.ForeColor = Color.WhiteSmoke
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
        ' Button89 down to Button84 are set in descending order, then Button90 and Button83. Since
        ' each assignment is independent, this order has no effect on the result.
        Button89.ForeColor = Color.WhiteSmoke
        Button88.ForeColor = Color.WhiteSmoke
        Button87.ForeColor = Color.WhiteSmoke
        Button86.ForeColor = Color.WhiteSmoke
        Button85.ForeColor = Color.WhiteSmoke
        Button84.ForeColor = Color.WhiteSmoke
        Button90.ForeColor = Color.WhiteSmoke
        Button83.ForeColor = Color.WhiteSmoke

        ' CornflowerBlue is RGB(100, 149, 237). MouseOverBackColor is used only when a button's
        ' FlatStyle is Flat, so this hover color appears only on buttons set that way. Other
        ' buttons keep the standard system hover look.
        Button2.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        ' MouseOverBackColor starts as Color.Empty, which makes a flat button derive its hover
        ' shade from its own BackColor. A fixed color here breaks that link. MouseDownBackColor is
        ' not touched, so pressing a flat button still shows its own pressed color.
        Button3.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button4.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button5.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button6.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button7.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button8.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button9.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button10.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button11.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button12.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button13.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button14.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button15.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button16.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button17.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button18.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button19.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button20.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button21.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button22.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button23.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button24.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button25.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button26.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button27.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button28.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button29.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button30.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button31.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button32.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button33.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button34.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        ' FlatAppearance belongs to each button separately, so every button needs its own line
        ' here. Setting the color on one button has no effect on any other.
        Button35.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button36.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button37.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button38.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button39.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button40.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button41.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button42.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button43.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button44.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button45.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button46.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button47.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button48.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button49.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button50.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button51.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button52.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button53.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        ' As in the foreground list, Button54 is skipped here and set in the unordered run below,
        ' so both lists cover the same buttons in the same order.
        Button55.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button56.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button57.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button58.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button59.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button63.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button64.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button64.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button65.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button70.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button71.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button77.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        ' This unordered run matches the foreground list line for line, from Button54 through
        ' Button83. A button added to one list belongs at the same position in the other.
        Button54.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button61.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button62.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button68.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button69.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button75.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button76.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button82.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        ' The color is stored whatever the button's FlatStyle is at this moment. A button switched
        ' to Flat later shows CornflowerBlue on hover without this method running again.
        Button1.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button60.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button66.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button67.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button72.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button73.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button74.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button78.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button79.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button80.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button81.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button89.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button88.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button87.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button86.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button85.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button84.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        Button90.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue
        ' BackColor is never set, so each button keeps its own idle background. On a flat button,
        ' CornflowerBlue replaces that background only while the pointer is over it.
        Button83.FlatAppearance.MouseOverBackColor = Color.CornflowerBlue



    End Sub

End Class
