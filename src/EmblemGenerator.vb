''' <summary>
''' Builds an emblem image request from six drop-down selections and a size slider, and shows the
''' result in a picture box. Every selection handler and the slider handler first swap in a
''' placeholder image, then rebuild the same query string from the current state of all controls and
''' assign it as the picture box's image location, which makes the control fetch the new image. The
''' same address-building expression is repeated in seven handlers, so any change to the query
''' format must be made in each. Menu items copy the current address or image, save the image,
''' generate random settings, or show fixed text.
''' </summary>
Public Class EmblemGenerator
    ''' <summary>
    ''' The query puts the size in s, the two player colours in 0 and 1, the two emblem colours in 2
    ''' and 3, the emblem in f and the background in b; for example, size 100 with every index 0
    ''' gives s=100&amp;0=0&amp;1=0&amp;2=0&amp;3=0&amp;f=0&amp;b=0&amp;fl=1. A list with nothing
    ''' selected has index -1, and that value is sent as-is.
    ''' </summary>
    Private Sub PrimaryPlayerColor1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrimaryPlayerColor1.SelectedIndexChanged
        MainImage.Image = Loading.Image
        MainImage.ImageLocation = "http://www.bungie.net/Stats/halo2emblem.ashx?s=" & ImageSize.Value & "&0=" & PrimaryPlayerColor1.SelectedIndex & "&1=" & SecondaryPlayerColor1.SelectedIndex & "&2=" & PrimaryEmblemColor1.SelectedIndex & "&3=" & SecondaryEmblemColor1.SelectedIndex & "&f=" & Emblem1.SelectedIndex & "&b=" & Background1.SelectedIndex & "&fl=1&.jpg"
    End Sub

    Private Sub SecondaryPlayerColor1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondaryPlayerColor1.SelectedIndexChanged
        MainImage.Image = Loading.Image
        MainImage.ImageLocation = "http://www.bungie.net/Stats/halo2emblem.ashx?s=" & ImageSize.Value & "&0=" & PrimaryPlayerColor1.SelectedIndex & "&1=" & SecondaryPlayerColor1.SelectedIndex & "&2=" & PrimaryEmblemColor1.SelectedIndex & "&3=" & SecondaryEmblemColor1.SelectedIndex & "&f=" & Emblem1.SelectedIndex & "&b=" & Background1.SelectedIndex & "&fl=1&.jpg"
    End Sub

    Private Sub PrimaryEmblemColor1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrimaryEmblemColor1.SelectedIndexChanged
        MainImage.Image = Loading.Image
        MainImage.ImageLocation = "http://www.bungie.net/Stats/halo2emblem.ashx?s=" & ImageSize.Value & "&0=" & PrimaryPlayerColor1.SelectedIndex & "&1=" & SecondaryPlayerColor1.SelectedIndex & "&2=" & PrimaryEmblemColor1.SelectedIndex & "&3=" & SecondaryEmblemColor1.SelectedIndex & "&f=" & Emblem1.SelectedIndex & "&b=" & Background1.SelectedIndex & "&fl=1&.jpg"
    End Sub

    Private Sub SecondaryEmblemColor1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondaryEmblemColor1.SelectedIndexChanged
        MainImage.Image = Loading.Image
        MainImage.ImageLocation = "http://www.bungie.net/Stats/halo2emblem.ashx?s=" & ImageSize.Value & "&0=" & PrimaryPlayerColor1.SelectedIndex & "&1=" & SecondaryPlayerColor1.SelectedIndex & "&2=" & PrimaryEmblemColor1.SelectedIndex & "&3=" & SecondaryEmblemColor1.SelectedIndex & "&f=" & Emblem1.SelectedIndex & "&b=" & Background1.SelectedIndex & "&fl=1&.jpg"
    End Sub

    ''' <summary>
    ''' Scroll fires repeatedly while the slider is dragged, so a request is issued for each step,
    ''' and the label shows the square size, e.g. 150 gives "150 x 150".
    ''' </summary>
    Private Sub ImageSize_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ImageSize.Scroll
        MainImage.Image = Loading.Image
        LabelSize.Text = ImageSize.Value & " x " & ImageSize.Value
        MainImage.ImageLocation = "http://www.bungie.net/Stats/halo2emblem.ashx?s=" & ImageSize.Value & "&0=" & PrimaryPlayerColor1.SelectedIndex & "&1=" & SecondaryPlayerColor1.SelectedIndex & "&2=" & PrimaryEmblemColor1.SelectedIndex & "&3=" & SecondaryEmblemColor1.SelectedIndex & "&f=" & Emblem1.SelectedIndex & "&b=" & Background1.SelectedIndex & "&fl=1&.jpg"
    End Sub

    Private Sub CopyURLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyURLToolStripMenuItem.Click
        ' The location stays empty (or Nothing, which VB compares equal to "") until a handler has
        ' set it, so a fixed fallback address is copied instead.
        If MainImage.ImageLocation = "" Then
            My.Computer.Clipboard.SetText("http://bungie.net/images/Themes/Halo2Stats/ClanHeaderIcon.jpg")
        Else
            My.Computer.Clipboard.SetText(MainImage.ImageLocation)
        End If
    End Sub

    Private Sub SaveImageAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveImageAs.Click
        ' The suggested name joins the emblem, background and four colour indexes and then the
        ' size, with no separators; for example, 12, 3, 0, 1, 2, 3 and size 100 give "1230123100".
        Save.FileName = Emblem1.SelectedIndex & Background1.SelectedIndex & PrimaryPlayerColor1.SelectedIndex & SecondaryPlayerColor1.SelectedIndex & PrimaryEmblemColor1.SelectedIndex & SecondaryEmblemColor1.SelectedIndex & ImageSize.Value
        If Save.ShowDialog() = DialogResult.OK Then
            ' Saves whatever image is currently displayed, which can still be the loading
            ' placeholder if the fetch has not finished.
            MainImage.Image.Save(Save.FileName)
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        MessageBox.Show("This program was made with Visual Basic 2005 Express Edition Beta 2 by Example-Team (Sample-User)" & vbCrLf & "Thank you HelperUser for telling me a shortcut and saving me 10 minutes in making this program." & vbCrLf & "http://www.forum-site.example/", "About", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        MessageBox.Show("This program is pretty much self explanitory, if you have ANY questions please ask in the forums; http://www.forum-site.example/forums/." & vbCrLf & "Some differences you may occur are the picture quality. By changing its picture size to 250 x 250 it will increase its quality.", "Help", MessageBoxButtons.OK, MessageBoxIcon.Question)
    End Sub

    Private Sub CopyImageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyImageToolStripMenuItem.Click
        ' Copies the currently displayed image, with the same placeholder caveat as saving.
        My.Computer.Clipboard.SetImage(MainImage.Image)
    End Sub

    ''' <summary>
    ''' VB's End stops the process at once, without raising the form's closing events.
    ''' </summary>
    Private Sub ExitApplication_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitApplication.Click
        End
    End Sub

    Private Sub SearchforEmblemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchforEmblemToolStripMenuItem.Click
        ' Shown modelessly, so this window stays usable while the search window is open.
        Search.Show()
    End Sub

    ''' <summary>
    ''' Int(Rnd() * (n + 1)) yields 0 to n inclusive because Rnd returns values in [0, 1): 0–17 for
    ''' each colour, 0–63 for the emblem, 0–31 for the background. Each list must have at least that
    ''' many items, or setting SelectedIndex throws. Each assignment below raises that list's change
    ''' handler, so the address is rebuilt six times; only the last request has all the new values.
    ''' </summary>
    Private Sub RandomLogoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RandomLogoToolStripMenuItem.Click
        MainImage.Image = Loading.Image
        Dim primaryPlayer As Integer
        Dim secondaryPlayer As Integer
        Dim primaryEmblem As Integer
        Dim secondaryEmblem As Integer = Int(Rnd() * (17 - 0 + 1)) + 0
        Dim background As Integer
        Dim emblem As Integer = Int(Rnd() * (63 - 0 + 1)) + 0
        primaryEmblem = Int(Rnd() * (17 - 0 + 1)) + 0
        primaryPlayer = Int(Rnd() * (17 - 0 + 1)) + 0
        secondaryPlayer = Int(Rnd() * (17 - 0 + 1)) + 0
        background = Int(Rnd() * (31 - 0 + 1)) + 0
        PrimaryPlayerColor1.SelectedIndex = primaryPlayer
        SecondaryPlayerColor1.SelectedIndex = secondaryPlayer
        PrimaryEmblemColor1.SelectedIndex = primaryEmblem
        SecondaryEmblemColor1.SelectedIndex = secondaryEmblem
        Emblem1.SelectedIndex = emblem
        Background1.SelectedIndex = background
    End Sub

    ''' <summary>
    ''' Setting SelectedItem raises each list's change handler, so requests are built while later
    ''' lists are still unset; the picture box's image is then replaced with Main's image after
    ''' those handlers have run.
    ''' </summary>
    Private Sub EmblemGenerator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Emblem1.SelectedItem = "Seventh Column"
        Background1.SelectedItem = "Solid"
        PrimaryPlayerColor1.SelectedItem = "Cobalt"
        SecondaryPlayerColor1.SelectedItem = "Cobalt"
        PrimaryEmblemColor1.SelectedItem = "White"
        SecondaryEmblemColor1.SelectedItem = "Cobalt"
        MainImage.Image = Main.Image
    End Sub

    ''' <summary>
    ''' Opens the address through the shell, which normally means the default browser.
    ''' </summary>
    Private Sub BriroraGamersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BriroraGamersToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.forum-site.example/")
    End Sub

    ''' <summary>
    ''' Same request rebuild as the other selection handlers, triggered by the emblem list.
    ''' </summary>
    Private Sub Emblem1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Emblem1.SelectedIndexChanged
        MainImage.Image = Loading.Image
        MainImage.ImageLocation = "http://www.bungie.net/Stats/halo2emblem.ashx?s=" & ImageSize.Value & "&0=" & PrimaryPlayerColor1.SelectedIndex & "&1=" & SecondaryPlayerColor1.SelectedIndex & "&2=" & PrimaryEmblemColor1.SelectedIndex & "&3=" & SecondaryEmblemColor1.SelectedIndex & "&f=" & Emblem1.SelectedIndex & "&b=" & Background1.SelectedIndex & "&fl=1&.jpg"
    End Sub

    ''' <summary>
    ''' Same request rebuild, triggered by the background list.
    ''' </summary>
    Private Sub Background1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Background1.SelectedIndexChanged
        MainImage.Image = Loading.Image
        MainImage.ImageLocation = "http://www.bungie.net/Stats/halo2emblem.ashx?s=" & ImageSize.Value & "&0=" & PrimaryPlayerColor1.SelectedIndex & "&1=" & SecondaryPlayerColor1.SelectedIndex & "&2=" & PrimaryEmblemColor1.SelectedIndex & "&3=" & SecondaryEmblemColor1.SelectedIndex & "&f=" & Emblem1.SelectedIndex & "&b=" & Background1.SelectedIndex & "&fl=1&.jpg"
    End Sub
End Class
