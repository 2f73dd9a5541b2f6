' Shows a window that fills the primary screen's working area and has a style menu, an embedded
' browser and several hover-highlighted controls. The constructor records the working area and
' wires Load and FormClosing. Load then sizes the window, checks for a newer release and applies
' the saved style number. Style buttons change mylook2, which FormClosing writes back to settings
' for the next Load to reapply. Several labels and buttons load a fixed address into WebBrowser1
' and reveal Panelwhat, which PictureBox7 hides again; closing this window also closes Form1 when
' Form1 is hidden.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panelstyle As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Button97 As System.Windows.Forms.Button
    Friend WithEvents Button96 As System.Windows.Forms.Button
    Friend WithEvents Button95 As System.Windows.Forms.Button
    Friend WithEvents Button94 As System.Windows.Forms.Button
    Friend WithEvents Button93 As System.Windows.Forms.Button
    Friend WithEvents Button92 As System.Windows.Forms.Button
    Friend WithEvents Button91 As System.Windows.Forms.Button
    Friend WithEvents textStyle As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxapp As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Panelwhat As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Button98 As System.Windows.Forms.Button
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Working-area size captured once in the constructor; Form2_Load reads these, so they must be
    ''' set before Load fires.
    ''' </summary>
    Dim Fwidth As Integer
    Dim Fheight As Integer

    ''' <summary>
    ''' Style number applied on Load and persisted on close; 1 to 7 select a style, and any other
    ''' value applies none.
    ''' </summary>
    Dim mylook2 As Integer

    ' True while the tiles show their group colours. CheckBox1_CheckedChanged flips it.
    Dim tilesColored As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' WorkingArea leaves out the taskbar, so the window covers the usable desktop rather than
        ' the whole monitor.
        Fwidth = Screen.PrimaryScreen.WorkingArea.Width
        Fheight = Screen.PrimaryScreen.WorkingArea.Height
        ' These two handlers have no Handles clause, so these AddHandler calls are the only thing
        ' connecting them to their events.
        AddHandler Me.Load, AddressOf Form2_Load
        AddHandler Me.FormClosing, AddressOf Form2_FormClosing
    End Sub

    ''' <summary>
    ''' Reads the newest version number from My.Settings.UpdateUrl and shows Panel15 only when it
    ''' is newer than this program's. No answer, or an answer that is not a version, leaves the
    ''' panel hidden.
    ''' </summary>
    Private Sub CheckForUpdates()
        ' Stays Nothing unless TryParse succeeds, which the visibility test below relies on.
        Dim published As Version = Nothing
        Try
            Using client As New System.Net.WebClient()
                ' Trim removes surrounding whitespace such as a trailing newline before parsing,
                ' since TryParse rejects it. For example, "2.0.1" followed by a newline becomes
                ' 2.0.1. The call is synchronous, so the window waits on the download during Load.
                Version.TryParse(client.DownloadString(My.Settings.UpdateUrl).Trim(), published)
            End Using
        Catch ex As System.Net.WebException
            ' Nothing answered: the panel stays hidden.
        End Try
        Panel15.Visible = published IsNot Nothing AndAlso published > My.Application.Info.Version
    End Sub

    ''' <summary>
    ''' The main window is hidden while the table is up, so the program would run on unseen when the
    ''' table is closed other than by its close button (Alt+F4, say). Close the main window too.
    ''' </summary>
    Private Sub Form2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The Visible test leaves Form1 open whenever it is on screen.
        If Not Form1.Visible Then Form1.Close()
    End Sub

    Private Sub Button98_Click(sender As Object, e As EventArgs) Handles Button98.Click
        ' Uses the same pattern as the other link handlers: store the address in enurl, navigate
        ' WebBrowser1, then reveal Panelwhat.
        enurl = My.Settings.DownloadUrl
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Form2_FormClosing(sender As Object, e As FormClosingEventArgs)
        ' This write-back is the only place mylook2 reaches settings. Because Load copies the
        ' stored value first, closing without picking a style saves the same number back.
        My.Settings.stylelook2 = mylook2
    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs)
        Me.Width = Fwidth
        Me.Height = Fheight
        ' The window is pinned to the top-left so it lines up with the working-area size set just
        ' above.
        Me.Location = New Point(0, 0)
        ' Called before the style is applied, so the style code runs only after the download
        ' attempt ends.
        CheckForUpdates()

        ' Each branch re-reads the setting rather than mylook2; both hold the same value at this
        ' point.
        mylook2 = My.Settings.stylelook2
        If My.Settings.stylelook2 = 1 Then
            igreenstyle()
        ElseIf My.Settings.stylelook2 = 2 Then
            fielddevstyle()
        ElseIf My.Settings.stylelook2 = 3 Then
            itomatostyle()
        ElseIf My.Settings.stylelook2 = 4 Then
            icoralstyle()
        ElseIf My.Settings.stylelook2 = 5 Then
            ibluestyle()
        ElseIf My.Settings.stylelook2 = 6 Then
            ipurplestyle()
        ElseIf My.Settings.stylelook2 = 7 Then
            ifuturestyle()
        End If
    End Sub



    Private Sub PictureBox1_Click_1(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Form1 is closed first; Form2_FormClosed then runs as this window closes.
        Form1.Close()
        Me.Close()
    End Sub

    Private Sub Button91_Click(sender As Object, e As EventArgs) Handles Button91.Click
        ' Style 1 takes effect at once, and the number is remembered until FormClosing saves it.
        mylook2 = 1
        igreenstyle()
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        ' This hides the menu directly without touching CheckBox2.
        Panelstyle.Visible = False
    End Sub

    Private Sub PictureBoxapp_Click(sender As Object, e As EventArgs) Handles PictureBoxapp.Click
        ' The toggle is equivalent to flipping Checked. Setting it raises
        ' CheckBox2_CheckedChanged, which shows or hides the menu.
        If CheckBox2.Checked = False Then
            CheckBox2.Checked = True
        ElseIf CheckBox2.Checked = True Then
            CheckBox2.Checked = False
        End If
    End Sub


    Private Sub PictureBoxapp_MouseHover(sender As Object, e As EventArgs) Handles PictureBoxapp.MouseHover
        ' MouseHover fires only after the pointer rests on the control, so this swap appears after
        ' a short delay; MouseLeave restores the normal image and a transparent back colour.
        PictureBoxapp.BackgroundImage = My.Resources.app2
        PictureBoxapp.BackColor = Color.Black
    End Sub

    Private Sub PictureBox1_MouseHover(sender As Object, e As EventArgs) Handles PictureBox1.MouseHover
        ' PictureBox1_MouseLeave swaps the image back to the plain close picture.
        PictureBox1.BackgroundImage = My.Resources.Close2
    End Sub
    Private Sub PictureBox1_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox1.MouseLeave
        PictureBox1.BackgroundImage = My.Resources.Close
    End Sub
    Private Sub PictureBoxapp_MouseLeave(sender As Object, e As EventArgs) Handles PictureBoxapp.MouseLeave
        PictureBoxapp.BackgroundImage = My.Resources.app
        PictureBoxapp.BackColor = Color.Transparent
    End Sub

    Private Sub Label183_MouseHover(sender As Object, e As EventArgs) Handles Label183.MouseHover
        ' Label183 highlights while hovered and returns to transparent on leave, so the parent's
        ' background shows through again.
        Label183.BackColor = Color.DarkGray
    End Sub

    Private Sub Label183_MouseLeave(sender As Object, e As EventArgs) Handles Label183.MouseLeave
        Label183.BackColor = Color.Transparent
    End Sub

    Private Sub Label186_MouseHover(sender As Object, e As EventArgs) Handles Label186.MouseHover
        Label186.BackColor = Color.DarkGray
    End Sub

    Private Sub Label186_MouseLeave(sender As Object, e As EventArgs) Handles Label186.MouseLeave
        Label186.BackColor = Color.Transparent
    End Sub

    Private Sub Label186_Click(sender As Object, e As EventArgs) Handles Label186.Click
        ' Opens a fixed mobile site inside WebBrowser1, not in an outside browser.
        enurl = "http://m.facebook.com"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub CheckBox1_MouseHover(sender As Object, e As EventArgs) Handles CheckBox1.MouseHover
        CheckBox1.BackColor = Color.DarkGray
    End Sub

    Private Sub CheckBox1_MouseLeave(sender As Object, e As EventArgs) Handles CheckBox1.MouseLeave
        CheckBox1.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' PictureBoxapp flips CheckBox2, and the menu follows it.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        ' This runs for both user clicks and the programmatic toggle in PictureBoxapp_Click.
        Panelstyle.Visible = CheckBox2.Checked
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        ' Minimizes rather than closes, so the window keeps its state and mylook2 is not saved.
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub PictureBox3_MouseHover(sender As Object, e As EventArgs) Handles PictureBox3.MouseHover
        PictureBox3.BackColor = Color.Black
    End Sub

    Private Sub PictureBox3_MouseLeave(sender As Object, e As EventArgs) Handles PictureBox3.MouseLeave
        PictureBox3.BackColor = Color.Transparent
    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        ' Hides the browser area; the page already loaded stays in WebBrowser1 until the next
        ' Navigate.
        Panelwhat.Visible = False
    End Sub

    ''' <summary>
    ''' The legend opens each group's article the way a tile opens its element's.
    ''' </summary>
    Private Sub Label187_Click(sender As Object, e As EventArgs) Handles Label187.Click
        enurl = "http://en.m.wikipedia.org/wiki/Metal"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Label188_Click(sender As Object, e As EventArgs) Handles Label188.Click
        enurl = "http://en.m.wikipedia.org/wiki/Nonmetal"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Label189_Click(sender As Object, e As EventArgs) Handles Label189.Click
        enurl = "http://en.m.wikipedia.org/wiki/Metalloid"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Label190_Click(sender As Object, e As EventArgs) Handles Label190.Click
        enurl = "http://en.m.wikipedia.org/wiki/Noble_gas"
        WebBrowser1.Navigate(enurl)
        Panelwhat.Visible = True
    End Sub

    Private Sub Legend_MouseHover(sender As Object, e As EventArgs) Handles Label187.MouseHover, Label188.MouseHover, Label189.MouseHover, Label190.MouseHover
        ' One handler serves all four legend labels, so sender is cast to Label. The leave
        ' handlers stay separate because each restores a different colour.
        CType(sender, Label).BackColor = Color.DarkGray
    End Sub

    ' MouseLeave puts back each label's group colour from the designer.
    Private Sub Label187_MouseLeave(sender As Object, e As EventArgs) Handles Label187.MouseLeave
        Label187.BackColor = Color.FromArgb(153, 204, 0)
    End Sub

    Private Sub Label188_MouseLeave(sender As Object, e As EventArgs) Handles Label188.MouseLeave
        Label188.BackColor = Color.FromArgb(51, 181, 229)
    End Sub

    Private Sub Label189_MouseLeave(sender As Object, e As EventArgs) Handles Label189.MouseLeave
        Label189.BackColor = Color.FromArgb(255, 68, 68)
    End Sub

    Private Sub Label190_MouseLeave(sender As Object, e As EventArgs) Handles Label190.MouseLeave
        Label190.BackColor = Color.FromArgb(170, 102, 204)
    End Sub

End Class
