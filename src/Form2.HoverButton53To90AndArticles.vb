Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the URL of the most recently clicked element. It is Nothing until the first click, and
    ''' each later click overwrites it. Every click handler assigns it before calling Navigate, so
    ''' it always names the page the browser was last asked to load.
    ''' </summary>
    Dim enurl As String

    ''' <summary>
    ''' Every hover handler writes all five display fields, and those fields are shared by all
    ''' elements. A handler that skipped one would leave the previously hovered element's value on
    ''' screen. MouseHover fires once after the pointer rests on the button, not when it enters.
    ''' </summary>
    Private Sub Button53_MouseHover(sender As Object, e As EventArgs) Handles Button53.MouseHover
        ' Button numbers do not follow atomic number. Button53 is element 112, while Button54 is
        ' element 5. Find an element by the strings inside a handler, not by the button name.
        Labelname.Text = "Cn"
        ' The full name matches the article title that Button53_Click loads, letter for letter.
        ' The same pairing holds for every element that has both a hover and a click handler here,
        ' for example "Aluminium", "Sulfur" and "Tin".
        Labelfullname.Text = "Copernicium"
        ' Atomic number is text as well. Nothing checks it against the symbol or name, so these
        ' must be kept consistent by hand.
        Labelan.Text = "112"
        ' Atomic mass is kept as text and shown verbatim, since nothing parses it. Whole numbers
        ' such as "285" sit beside decimals such as "10.811", and trailing zeros such as "118.710"
        ' are preserved.
        Labelam.Text = "285"
        ' Elements with the same RGB triple share a category colour. This triple is used for Cn,
        ' Al, Ga, In, Tl, Uut, Sn, Pb, Fl, Bi, Uup and Lv. Changing it for only some of them would
        ' split one category into two swatches.
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    ''' <summary>
    ''' Buttons 54 to 59 hold one column, top to bottom: B, Al, Ga, In, Tl and Uut, with atomic
    ''' numbers 5, 13, 31, 49, 81 and 113. So Boron's handler starts a run rather than continuing
    ''' Copernicium's.
    ''' </summary>
    Private Sub Button54_MouseHover(sender As Object, e As EventArgs) Handles Button54.MouseHover
        Labelname.Text = "B"
        Labelfullname.Text = "Boron"
        ' The label text is replaced whole, so a one-character value such as "5" fully replaces a
        ' longer one left by an earlier hover, such as Copernicium's "112".
        Labelan.Text = "5"
        ' Each mass keeps its own number of decimals: three here, against seven for Aluminium.
        ' Nothing rounds or pads them, so the displayed digits differ from button to button.
        Labelam.Text = "10.811"
        ' This triple is shared by B, Si, Ge, As, Sb, Te, Po and At. Change all of them together.
        Picturecolor.BackColor = Color.FromArgb(255, 68, 68)
    End Sub

    Private Sub Button55_MouseHover(sender As Object, e As EventArgs) Handles Button55.MouseHover
        Labelname.Text = "Al"
        Labelfullname.Text = "Aluminium"
        Labelan.Text = "13"
        ' Mass strings keep whatever precision is written. The longest, such as "26.9815386" and
        ' "18.9984032", run to ten characters, while "207.2" has five.
        Labelam.Text = "26.9815386"
        ' Color.FromArgb with three arguments builds an opaque colour. Each argument must lie
        ' between 0 and 255, or the call throws ArgumentException. That happens only when the
        ' pointer rests on this button, not when the form loads.
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    ''' <summary>
    ''' Gallium, Indium and Thallium, on Button56 to Button58, use the same swatch as Aluminium.
    ''' These four handlers differ only in their four label strings.
    ''' </summary>
    Private Sub Button56_MouseHover(sender As Object, e As EventArgs) Handles Button56.MouseHover
        Labelname.Text = "Ga"
        Labelfullname.Text = "Gallium"
        Labelan.Text = "31"
        Labelam.Text = "69.723"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button57_MouseHover(sender As Object, e As EventArgs) Handles Button57.MouseHover
        Labelname.Text = "In"
        Labelfullname.Text = "Indium"
        ' Indium's 49 is 18 above Gallium's 31, which is 18 above Aluminium's 13. Further down the
        ' step grows to 32, giving Thallium's 81 and Ununtrium's 113. These steps are a quick
        ' check on a mistyped number in this run.
        Labelan.Text = "49"
        Labelam.Text = "114.818"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button58_MouseHover(sender As Object, e As EventArgs) Handles Button58.MouseHover
        Labelname.Text = "Tl"
        Labelfullname.Text = "Thallium"
        Labelan.Text = "81"
        Labelam.Text = "204.3833"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    ''' <summary>
    ''' Ununtrium closes the Boron run at Button59. Its mass "286" has no decimals, as does the mass
    ''' of every element here with an atomic number above 111.
    ''' </summary>
    Private Sub Button59_MouseHover(sender As Object, e As EventArgs) Handles Button59.MouseHover
        ' Symbols here run from one to three letters, such as "B", "Al" and "Uut", and all are
        ' written to the same label.
        Labelname.Text = "Uut"
        Labelfullname.Text = "Ununtrium"
        Labelan.Text = "113"
        Labelam.Text = "286"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    ''' <summary>
    ''' Buttons 60 to 65 hold the next run: C, Si, Ge, Sn, Pb and Fl, with atomic numbers 6, 14, 32,
    ''' 50, 82 and 114. The rows step by 8, 18, 18 and 32, as in the Boron run.
    ''' </summary>
    Private Sub Button60_MouseHover(sender As Object, e As EventArgs) Handles Button60.MouseHover
        Labelname.Text = "C"
        Labelfullname.Text = "Carbon"
        Labelan.Text = "6"
        Labelam.Text = "12.0107"
        ' This triple is shared by C, N, P, O, S, Se, F, Cl, Br and I. Change all of them
        ' together.
        Picturecolor.BackColor = Color.FromArgb(51, 181, 229)
    End Sub

    ''' <summary>
    ''' Silicon switches to Boron's triple, although the handler just above it uses Carbon's. A
    ''' handler copied from its neighbour would carry the wrong colour, so the triple needs checking
    ''' whenever a handler is duplicated.
    ''' </summary>
    Private Sub Button61_MouseHover(sender As Object, e As EventArgs) Handles Button61.MouseHover
        Labelname.Text = "Si"
        Labelfullname.Text = "Silicon"
        Labelan.Text = "14"
        Labelam.Text = "28.0855"
        Picturecolor.BackColor = Color.FromArgb(255, 68, 68)
    End Sub

    Private Sub Button62_MouseHover(sender As Object, e As EventArgs) Handles Button62.MouseHover
        Labelname.Text = "Ge"
        Labelfullname.Text = "Germanium"
        Labelan.Text = "32"
        ' Germanium's "72.63" has two decimals, as do Selenium's "78.96" and Tellurium's "127.60".
        ' Among the decimal masses, only Lead's "207.2" has fewer.
        Labelam.Text = "72.63"
        Picturecolor.BackColor = Color.FromArgb(255, 68, 68)
    End Sub

    ''' <summary>
    ''' Tin returns to Aluminium's triple, and Lead and Flerovium keep it. Across its six buttons
    ''' this run therefore uses three different triples: Carbon's, then Boron's twice, then
    ''' Aluminium's three times.
    ''' </summary>
    Private Sub Button63_MouseHover(sender As Object, e As EventArgs) Handles Button63.MouseHover
        Labelname.Text = "Sn"
        Labelfullname.Text = "Tin"
        Labelan.Text = "50"
        Labelam.Text = "118.710"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button64_MouseHover(sender As Object, e As EventArgs) Handles Button64.MouseHover
        Labelname.Text = "Pb"
        Labelfullname.Text = "Lead"
        Labelan.Text = "82"
        Labelam.Text = "207.2"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    ''' <summary>
    ''' Flerovium is element 114, two above Copernicium's 112. The heaviest elements here sit one
    ''' per run, at Buttons 53, 59, 65, 71, 77, 83 and 90. Those buttons are six apart, except the
    ''' last gap, which is seven.
    ''' </summary>
    Private Sub Button65_MouseHover(sender As Object, e As EventArgs) Handles Button65.MouseHover
        Labelname.Text = "Fl"
        Labelfullname.Text = "Flerovium"
        Labelan.Text = "114"
        Labelam.Text = "289"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    ''' <summary>
    ''' Buttons 66 to 71 hold N, P, As, Sb, Bi and Uup, with atomic numbers 7, 15, 33, 51, 83 and
    ''' 115. Their swatches come in pairs: Carbon's triple twice, Boron's twice, then Aluminium's
    ''' twice.
    ''' </summary>
    Private Sub Button66_MouseHover(sender As Object, e As EventArgs) Handles Button66.MouseHover
        Labelname.Text = "N"
        Labelfullname.Text = "Nitrogen"
        Labelan.Text = "7"
        Labelam.Text = "14.0067"
        Picturecolor.BackColor = Color.FromArgb(51, 181, 229)
    End Sub

    Private Sub Button67_MouseHover(sender As Object, e As EventArgs) Handles Button67.MouseHover
        Labelname.Text = "P"
        Labelfullname.Text = "Phosphorus"
        Labelan.Text = "15"
        ' Phosphorus carries six decimals. The label shows all of them, because the string reaches
        ' the label unchanged.
        Labelam.Text = "30.973762"
        Picturecolor.BackColor = Color.FromArgb(51, 181, 229)
    End Sub

    ''' <summary>
    ''' Arsenic's mass "74.92160" keeps a trailing zero. Because the value is only text, "74.9216"
    ''' would display differently even though it is the same number.
    ''' </summary>
    Private Sub Button68_MouseHover(sender As Object, e As EventArgs) Handles Button68.MouseHover
        Labelname.Text = "As"
        Labelfullname.Text = "Arsenic"
        Labelan.Text = "33"
        Labelam.Text = "74.92160"
        Picturecolor.BackColor = Color.FromArgb(255, 68, 68)
    End Sub

    ''' <summary>
    ''' Antimony keeps Boron's triple, like Arsenic above it. The switch to Aluminium's triple comes
    ''' only at Bismuth, one button later.
    ''' </summary>
    Private Sub Button69_MouseHover(sender As Object, e As EventArgs) Handles Button69.MouseHover
        Labelname.Text = "Sb"
        Labelfullname.Text = "Antimony"
        Labelan.Text = "51"
        Labelam.Text = "121.760"
        Picturecolor.BackColor = Color.FromArgb(255, 68, 68)
    End Sub

    Private Sub Button70_MouseHover(sender As Object, e As EventArgs) Handles Button70.MouseHover
        Labelname.Text = "Bi"
        Labelfullname.Text = "Bismuth"
        Labelan.Text = "83"
        Labelam.Text = "208.98040"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Button71_MouseHover(sender As Object, e As EventArgs) Handles Button71.MouseHover
        Labelname.Text = "Uup"
        Labelfullname.Text = "Ununpentium"
        Labelan.Text = "115"
        Labelam.Text = "288"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    ''' <summary>
    ''' Buttons 72 to 77 hold O, S, Se, Te, Po and Lv, with atomic numbers 8, 16, 34, 52, 84 and
    ''' 116. Their swatches are Carbon's triple three times, then Boron's twice, then Aluminium's
    ''' once.
    ''' </summary>
    Private Sub Button72_MouseHover(sender As Object, e As EventArgs) Handles Button72.MouseHover
        Labelname.Text = "O"
        Labelfullname.Text = "Oxygen"
        Labelan.Text = "8"
        Labelam.Text = "15.9994"
        Picturecolor.BackColor = Color.FromArgb(51, 181, 229)
    End Sub

    Private Sub Button73_MouseHover(sender As Object, e As EventArgs) Handles Button73.MouseHover
        Labelname.Text = "S"
        Labelfullname.Text = "Sulfur"
        Labelan.Text = "16"
        Labelam.Text = "32.065"
        Picturecolor.BackColor = Color.FromArgb(51, 181, 229)
    End Sub

    ''' <summary>
    ''' Selenium keeps Carbon's triple, while Tellurium and Polonium below it take Boron's. In the
    ''' Nitrogen run the change to Boron's triple came one row earlier, at Arsenic.
    ''' </summary>
    Private Sub Button74_MouseHover(sender As Object, e As EventArgs) Handles Button74.MouseHover
        Labelname.Text = "Se"
        Labelfullname.Text = "Selenium"
        Labelan.Text = "34"
        Labelam.Text = "78.96"
        Picturecolor.BackColor = Color.FromArgb(51, 181, 229)
    End Sub

    Private Sub Button75_MouseHover(sender As Object, e As EventArgs) Handles Button75.MouseHover
        Labelname.Text = "Te"
        Labelfullname.Text = "Tellurium"
        Labelan.Text = "52"
        Labelam.Text = "127.60"
        Picturecolor.BackColor = Color.FromArgb(255, 68, 68)
    End Sub

    Private Sub Button76_MouseHover(sender As Object, e As EventArgs) Handles Button76.MouseHover
        Labelname.Text = "Po"
        Labelfullname.Text = "Polonium"
        Labelan.Text = "84"
        Labelam.Text = "208.9824"
        Picturecolor.BackColor = Color.FromArgb(255, 68, 68)
    End Sub

    ''' <summary>
    ''' Livermorium, element 116, is the only handler in its run with Aluminium's triple. Its mass
    ''' "293" is again a whole number.
    ''' </summary>
    Private Sub Button77_MouseHover(sender As Object, e As EventArgs) Handles Button77.MouseHover
        Labelname.Text = "Lv"
        Labelfullname.Text = "Livermorium"
        Labelan.Text = "116"
        Labelam.Text = "293"
        Picturecolor.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    ''' <summary>
    ''' Fluorine opens the last six-button run: F, Cl, Br, I, At and Uus on Buttons 78 to 83, with
    ''' atomic numbers 9, 17, 35, 53, 85 and 117.
    ''' </summary>
    Private Sub Button78_MouseHover(sender As Object, e As EventArgs) Handles Button78.MouseHover
        Labelname.Text = "F"
        Labelfullname.Text = "Fluorine"
        Labelan.Text = "9"
        Labelam.Text = "18.9984032"
        Picturecolor.BackColor = Color.FromArgb(51, 181, 229)
    End Sub

    Private Sub Button79_MouseHover(sender As Object, e As EventArgs) Handles Button79.MouseHover
        Labelname.Text = "Cl"
        Labelfullname.Text = "Chlorine"
        Labelan.Text = "17"
        Labelam.Text = "35.453"
        Picturecolor.BackColor = Color.FromArgb(51, 181, 229)
    End Sub

    Private Sub Button80_MouseHover(sender As Object, e As EventArgs) Handles Button80.MouseHover
        Labelname.Text = "Br"
        Labelfullname.Text = "Bromine"
        Labelan.Text = "35"
        Labelam.Text = "79.904"
        Picturecolor.BackColor = Color.FromArgb(51, 181, 229)
    End Sub

    ''' <summary>
    ''' Iodine is the last element here with Carbon's triple. The run then moves to Boron's triple
    ''' for Astatine and ends with a named colour for Ununseptium.
    ''' </summary>
    Private Sub Button81_MouseHover(sender As Object, e As EventArgs) Handles Button81.MouseHover
        Labelname.Text = "I"
        Labelfullname.Text = "Iodine"
        Labelan.Text = "53"
        Labelam.Text = "126.90447"
        Picturecolor.BackColor = Color.FromArgb(51, 181, 229)
    End Sub

    ''' <summary>
    ''' Astatine's "210" and Radon's "222" are also whole numbers. A mass without decimals therefore
    ''' does not by itself mark an element above 111.
    ''' </summary>
    Private Sub Button82_MouseHover(sender As Object, e As EventArgs) Handles Button82.MouseHover
        Labelname.Text = "At"
        Labelfullname.Text = "Astatine"
        Labelan.Text = "85"
        Labelam.Text = "210"
        Picturecolor.BackColor = Color.FromArgb(255, 68, 68)
    End Sub

    Private Sub Button83_MouseHover(sender As Object, e As EventArgs) Handles Button83.MouseHover
        Labelname.Text = "Uus"
        Labelfullname.Text = "Ununseptium"
        Labelan.Text = "117"
        Labelam.Text = "294"
        ' Ununseptium alone uses a named colour instead of an RGB triple, so its swatch matches no
        ' other element's.
        Picturecolor.BackColor = Color.WhiteSmoke
    End Sub

    ''' <summary>
    ''' From here the hover handlers run in falling button order. Button89 is Helium (2), Button84
    ''' is Radon (86), and then Button90 is element 118.
    ''' </summary>
    Private Sub Button89_MouseHover(sender As Object, e As EventArgs) Handles Button89.MouseHover
        Labelname.Text = "He"
        Labelfullname.Text = "Helium"
        Labelan.Text = "2"
        Labelam.Text = "4.002602"
        ' This triple is shared by He, Ne, Ar, Kr, Xe, Rn and Uuo. Change all of them together.
        Picturecolor.BackColor = Color.FromArgb(170, 102, 204)
    End Sub

    ''' <summary>
    ''' Neon, on Button88, is one button below Helium and eight atomic numbers above it. Each step
    ''' down from Button89 to Button84 moves one row down, giving 2, 10, 18, 36, 54 and 86.
    ''' </summary>
    Private Sub Button88_MouseHover(sender As Object, e As EventArgs) Handles Button88.MouseHover
        Labelname.Text = "Ne"
        Labelfullname.Text = "Neon"
        Labelan.Text = "10"
        Labelam.Text = "20.1797"
        Picturecolor.BackColor = Color.FromArgb(170, 102, 204)
    End Sub

    Private Sub Button87_MouseHover(sender As Object, e As EventArgs) Handles Button87.MouseHover
        Labelname.Text = "Ar"
        Labelfullname.Text = "Argon"
        Labelan.Text = "18"
        Labelam.Text = "39.948"
        Picturecolor.BackColor = Color.FromArgb(170, 102, 204)
    End Sub

    Private Sub Button86_MouseHover(sender As Object, e As EventArgs) Handles Button86.MouseHover
        Labelname.Text = "Kr"
        Labelfullname.Text = "Krypton"
        Labelan.Text = "36"
        Labelam.Text = "83.798"
        Picturecolor.BackColor = Color.FromArgb(170, 102, 204)
    End Sub

    Private Sub Button85_MouseHover(sender As Object, e As EventArgs) Handles Button85.MouseHover
        Labelname.Text = "Xe"
        Labelfullname.Text = "Xenon"
        Labelan.Text = "54"
        Labelam.Text = "131.293"
        Picturecolor.BackColor = Color.FromArgb(170, 102, 204)
    End Sub

    ''' <summary>
    ''' Radon has the lowest button number in this run but the highest atomic number among Buttons
    ''' 84 to 89. A search by ascending button number therefore meets this run in reverse.
    ''' </summary>
    Private Sub Button84_MouseHover(sender As Object, e As EventArgs) Handles Button84.MouseHover
        Labelname.Text = "Rn"
        Labelfullname.Text = "Radon"
        Labelan.Text = "86"
        Labelam.Text = "222"
        Picturecolor.BackColor = Color.FromArgb(170, 102, 204)
    End Sub

    Private Sub Button90_MouseHover(sender As Object, e As EventArgs) Handles Button90.MouseHover
        Labelname.Text = "Uuo"
        Labelfullname.Text = "Ununoctium"
        ' "118" is the largest atomic number in any handler here. As text it sorts before "2", so
        ' any ordering or arithmetic on these labels would first need the strings parsed as
        ' numbers.
        Labelan.Text = "118"
        ' This mass equals Ununseptium's "294". Mass values are not unique, so they cannot
        ' identify an element.
        Labelam.Text = "294"
        Picturecolor.BackColor = Color.FromArgb(170, 102, 204)
    End Sub

    ''' <summary>
    ''' Click handlers set no label. The labels change only through MouseHover, which waits for the
    ''' pointer to rest. A click made while sweeping across the table can therefore load one
    ''' element's article while the labels still show an element hovered earlier.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Each click handler takes the same three steps in this order: set enurl, navigate, show
        ' the panel. A new element needs all three, with the article title spelled as the page
        ' name, such as "Caesium" or "Aluminium" here.
        enurl = "http://en.m.wikipedia.org/wiki/Hydrogen"
        ' Navigate only starts loading and returns at once. The panel below therefore becomes
        ' visible before the page arrives and may briefly show whatever the browser displayed
        ' before.
        WebBrowser1.Navigate(enurl)
        ' A failed load still leaves the panel visible, because nothing here waits for or checks
        ' the result. The handlers only ever set Visible to True, even on a repeat click of the
        ' same element.
        Panelwhat.Visible = True
    End Sub

    ''' <summary>
    ''' Buttons 1 to 7 hold one column: Hydrogen, Lithium, Sodium, Potassium, Rubidium, Caesium and
    ''' Francium. In the file, Button5 and Button6 appear in swapped order.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The URL is a literal stored in enurl just before the call, so Navigate receives the
        ' field's new value. Both steps run back to back on the UI thread, so no other handler can
        ' change enurl between them.
        enurl = "http://en.m.wikipedia.org/wiki/Lithium"
        ' Navigate is called again even when enurl already holds the same string. Nothing compares
        ' the new URL with the previous one.
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        enurl = "http://en.m.wikipedia.org/wiki/Sodium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        enurl = "http://en.m.wikipedia.org/wiki/Potassium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    ''' <summary>
    ''' Button6 is Caesium and Button5 is Rubidium. Each handler is bound by its Handles clause, so
    ''' its position in the file has no effect on which button it serves.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        enurl = "http://en.m.wikipedia.org/wiki/Caesium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        enurl = "http://en.m.wikipedia.org/wiki/Rubidium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        enurl = "http://en.m.wikipedia.org/wiki/Francium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    ''' <summary>
    ''' Buttons 8 to 13 hold the next column: Beryllium, Magnesium, Calcium, Strontium, Barium and
    ''' Radium. As in the first column, each URL uses the element's English article name.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        enurl = "http://en.m.wikipedia.org/wiki/Beryllium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        enurl = "http://en.m.wikipedia.org/wiki/Magnesium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        enurl = "http://en.m.wikipedia.org/wiki/Calcium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        enurl = "http://en.m.wikipedia.org/wiki/Strontium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        enurl = "http://en.m.wikipedia.org/wiki/Barium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        enurl = "http://en.m.wikipedia.org/wiki/Radium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    ''' <summary>
    ''' Buttons 14 to 17 hold Scandium, Yttrium, Lutetium and Lawrencium. From here up to Button53,
    ''' every column takes exactly four buttons.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        enurl = "http://en.m.wikipedia.org/wiki/Scandium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        enurl = "http://en.m.wikipedia.org/wiki/Yttrium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        enurl = "http://en.m.wikipedia.org/wiki/Lutetium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        enurl = "http://en.m.wikipedia.org/wiki/Lawrencium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    ''' <summary>
    ''' With four buttons per column starting at Button14, column k begins at Button(14 + 4k), with
    ''' k = 0 for Scandium. For example, k = 1 gives Button18, Titanium, and k = 9 gives Button50,
    ''' Zinc.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        enurl = "http://en.m.wikipedia.org/wiki/Titanium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        enurl = "http://en.m.wikipedia.org/wiki/Zirconium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        enurl = "http://en.m.wikipedia.org/wiki/Hafnium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    ''' <summary>
    ''' Rutherfordium, on Button21, is the fourth button of the Titanium column. The fourth buttons
    ''' run 17, 21, 25 and so on up to 53, each holding the last element of its column.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        enurl = "http://en.m.wikipedia.org/wiki/Rutherfordium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        enurl = "http://en.m.wikipedia.org/wiki/Vanadium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        enurl = "http://en.m.wikipedia.org/wiki/Niobium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        enurl = "http://en.m.wikipedia.org/wiki/Tantalum"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        enurl = "http://en.m.wikipedia.org/wiki/Dubnium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        enurl = "http://en.m.wikipedia.org/wiki/Chromium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        enurl = "http://en.m.wikipedia.org/wiki/Molybdenum"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    ''' <summary>
    ''' The title is the article name "Tungsten", not a symbol. Every URL in this file ends in an
    ''' English name, never in an element symbol.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        enurl = "http://en.m.wikipedia.org/wiki/Tungsten"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        enurl = "http://en.m.wikipedia.org/wiki/Seaborgium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        enurl = "http://en.m.wikipedia.org/wiki/Manganese"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        enurl = "http://en.m.wikipedia.org/wiki/Technetium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        enurl = "http://en.m.wikipedia.org/wiki/Rhenium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        enurl = "http://en.m.wikipedia.org/wiki/Bohrium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    ''' <summary>
    ''' Iron begins the column at Button34, which is 14 + 4 × 5. It is followed by Ruthenium, Osmium
    ''' and Hassium on Buttons 35 to 37.
    ''' </summary>
    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        enurl = "http://en.m.wikipedia.org/wiki/Iron"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        enurl = "http://en.m.wikipedia.org/wiki/Ruthenium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        enurl = "http://en.m.wikipedia.org/wiki/Osmium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        enurl = "http://en.m.wikipedia.org/wiki/Hassium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        enurl = "http://en.m.wikipedia.org/wiki/Cobalt"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        enurl = "http://en.m.wikipedia.org/wiki/Rhodium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        enurl = "http://en.m.wikipedia.org/wiki/Iridium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        enurl = "http://en.m.wikipedia.org/wiki/Meitnerium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        enurl = "http://en.m.wikipedia.org/wiki/Nickel"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        enurl = "http://en.m.wikipedia.org/wiki/Palladium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        enurl = "http://en.m.wikipedia.org/wiki/Platinum"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        enurl = "http://en.m.wikipedia.org/wiki/Darmstadtium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    ''' <summary>
    ''' Buttons 46 to 49 hold Copper, Silver, Gold and Roentgenium. The short titles "Silver" and
    ''' "Gold" are used as they stand.
    ''' </summary>
    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click
        enurl = "http://en.m.wikipedia.org/wiki/Copper"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button47_Click(sender As Object, e As EventArgs) Handles Button47.Click
        enurl = "http://en.m.wikipedia.org/wiki/Silver"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.Click
        enurl = "http://en.m.wikipedia.org/wiki/Gold"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click
        enurl = "http://en.m.wikipedia.org/wiki/Roentgenium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    ''' <summary>
    ''' Zinc at Button50 begins the last four-button column, which Cadmium, Mercury and Copernicium
    ''' complete. Button53 is also the first hover handler in the file, so this column's last member
    ''' has its label data at the top.
    ''' </summary>
    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click
        enurl = "http://en.m.wikipedia.org/wiki/Zinc"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click
        enurl = "http://en.m.wikipedia.org/wiki/Cadmium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click
        ' The article title is the path segment after /wiki/ and must match the page name exactly.
        ' This one carries the suffix "_(element)", with an underscore for the space, unlike the
        ' bare element names in the other URLs.
        enurl = "http://en.m.wikipedia.org/wiki/Mercury_(element)"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    ''' <summary>
    ''' Each element's data is split between two handlers with the same button number: MouseHover
    ''' sets the labels and Click sets the URL. A rename must change both. For example, Button53
    ''' holds "Copernicium" in each.
    ''' </summary>
    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click
        enurl = "http://en.m.wikipedia.org/wiki/Copernicium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    ''' <summary>
    ''' From Button54 onward the click handlers follow the same button order as the hover handlers
    ''' above. Each element's two handlers can therefore be compared in parallel: Button54 is
    ''' "Boron" in both.
    ''' </summary>
    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        enurl = "http://en.m.wikipedia.org/wiki/Boron"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button55_Click(sender As Object, e As EventArgs) Handles Button55.Click
        enurl = "http://en.m.wikipedia.org/wiki/Aluminium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button56_Click(sender As Object, e As EventArgs) Handles Button56.Click
        enurl = "http://en.m.wikipedia.org/wiki/Gallium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button57_Click(sender As Object, e As EventArgs) Handles Button57.Click
        enurl = "http://en.m.wikipedia.org/wiki/Indium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.Click
        enurl = "http://en.m.wikipedia.org/wiki/Thallium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button59_Click(sender As Object, e As EventArgs) Handles Button59.Click
        enurl = "http://en.m.wikipedia.org/wiki/Ununtrium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button60_Click(sender As Object, e As EventArgs) Handles Button60.Click
        enurl = "http://en.m.wikipedia.org/wiki/Carbon"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button61_Click(sender As Object, e As EventArgs) Handles Button61.Click
        enurl = "http://en.m.wikipedia.org/wiki/Silicon"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button62_Click(sender As Object, e As EventArgs) Handles Button62.Click
        enurl = "http://en.m.wikipedia.org/wiki/Germanium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button63_Click(sender As Object, e As EventArgs) Handles Button63.Click
        ' Short titles such as "Tin" and "Lead" are used as plain names. Among the URLs here, only
        ' Button52's title carries a suffix.
        enurl = "http://en.m.wikipedia.org/wiki/Tin"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button64_Click(sender As Object, e As EventArgs) Handles Button64.Click
        enurl = "http://en.m.wikipedia.org/wiki/Lead"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button65_Click(sender As Object, e As EventArgs) Handles Button65.Click
        enurl = "http://en.m.wikipedia.org/wiki/Flerovium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button66_Click(sender As Object, e As EventArgs) Handles Button66.Click
        enurl = "http://en.m.wikipedia.org/wiki/Nitrogen"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button67_Click(sender As Object, e As EventArgs) Handles Button67.Click
        enurl = "http://en.m.wikipedia.org/wiki/Phosphorus"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button68_Click(sender As Object, e As EventArgs) Handles Button68.Click
        enurl = "http://en.m.wikipedia.org/wiki/Arsenic"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button69_Click(sender As Object, e As EventArgs) Handles Button69.Click
        enurl = "http://en.m.wikipedia.org/wiki/Antimony"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button70_Click(sender As Object, e As EventArgs) Handles Button70.Click
        enurl = "http://en.m.wikipedia.org/wiki/Bismuth"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button71_Click(sender As Object, e As EventArgs) Handles Button71.Click
        enurl = "http://en.m.wikipedia.org/wiki/Ununpentium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button72_Click(sender As Object, e As EventArgs) Handles Button72.Click
        enurl = "http://en.m.wikipedia.org/wiki/Oxygen"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    ''' <summary>
    ''' The article title "Sulfur" is spelled exactly as Labelfullname in Button73's hover handler.
    ''' A spelling change must be made in both places.
    ''' </summary>
    Private Sub Button73_Click(sender As Object, e As EventArgs) Handles Button73.Click
        enurl = "http://en.m.wikipedia.org/wiki/Sulfur"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button74_Click(sender As Object, e As EventArgs) Handles Button74.Click
        enurl = "http://en.m.wikipedia.org/wiki/Selenium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button75_Click(sender As Object, e As EventArgs) Handles Button75.Click
        enurl = "http://en.m.wikipedia.org/wiki/Tellurium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button76_Click(sender As Object, e As EventArgs) Handles Button76.Click
        enurl = "http://en.m.wikipedia.org/wiki/Polonium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button77_Click(sender As Object, e As EventArgs) Handles Button77.Click
        enurl = "http://en.m.wikipedia.org/wiki/Livermorium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button78_Click(sender As Object, e As EventArgs) Handles Button78.Click
        enurl = "http://en.m.wikipedia.org/wiki/Fluorine"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button79_Click(sender As Object, e As EventArgs) Handles Button79.Click
        enurl = "http://en.m.wikipedia.org/wiki/Chlorine"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button80_Click(sender As Object, e As EventArgs) Handles Button80.Click
        enurl = "http://en.m.wikipedia.org/wiki/Bromine"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button81_Click(sender As Object, e As EventArgs) Handles Button81.Click
        enurl = "http://en.m.wikipedia.org/wiki/Iodine"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button82_Click(sender As Object, e As EventArgs) Handles Button82.Click
        enurl = "http://en.m.wikipedia.org/wiki/Astatine"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button83_Click(sender As Object, e As EventArgs) Handles Button83.Click
        ' Ununseptium's title matches its full name in the hover handler. Its named swatch has no
        ' counterpart here, because click handlers set no colour.
        enurl = "http://en.m.wikipedia.org/wiki/Ununseptium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    ''' <summary>
    ''' As in the hover section, Helium follows Ununseptium. The Helium column's buttons again run
    ''' from 89 down to 84, and then 90.
    ''' </summary>
    Private Sub Button89_Click(sender As Object, e As EventArgs) Handles Button89.Click
        enurl = "http://en.m.wikipedia.org/wiki/Helium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button88_Click(sender As Object, e As EventArgs) Handles Button88.Click
        enurl = "http://en.m.wikipedia.org/wiki/Neon"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button87_Click(sender As Object, e As EventArgs) Handles Button87.Click
        enurl = "http://en.m.wikipedia.org/wiki/Argon"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button86_Click(sender As Object, e As EventArgs) Handles Button86.Click
        enurl = "http://en.m.wikipedia.org/wiki/Krypton"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button85_Click(sender As Object, e As EventArgs) Handles Button85.Click
        enurl = "http://en.m.wikipedia.org/wiki/Xenon"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Button84_Click(sender As Object, e As EventArgs) Handles Button84.Click
        enurl = "http://en.m.wikipedia.org/wiki/Radon"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    ''' <summary>
    ''' Button90 closes both the file and the Helium column. An element added to the table needs its
    ''' own hover and click handlers, each bound to the new button by its Handles clause.
    ''' </summary>
    Private Sub Button90_Click(sender As Object, e As EventArgs) Handles Button90.Click
        enurl = "http://en.m.wikipedia.org/wiki/Ununoctium"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub
End Class
