''' <summary>
''' Main window whose menu items open other forms, mostly modeless with Show, while the exit item
''' opens Ende as a modal dialog. The two picture boxes switch the menu captions between English and
''' German by overwriting each item's Text in place. The handlers rely on Visual Basic default form
''' instances, so no window objects are created or kept here.
''' </summary>
Public Class Form1

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        ' ShowDialog blocks this window until Ende closes, unlike the Show calls below, which
        ' leave the main menu usable alongside the opened form.
        Ende.ShowDialog()

    End Sub

    Private Sub GrösseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GrösseToolStripMenuItem.Click

    End Sub

    Private Sub X26x16ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X26x16ToolStripMenuItem.Click
        ' The default instance is reused, so repeated clicks show the same window while it stays
        ' open rather than stacking new ones.
        Mtx90x26x16.Show()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub X50x25ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X50x25ToolStripMenuItem1.Click
        Flm150x50x25.Show()
    End Sub

    Private Sub ÜberKartoNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÜberKartoNToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub X50x25ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Vlm104x22x18.Show()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' English captions carry no ampersand, so the menus have no Alt access keys until the
        ' German captions are restored.
        ToolStripMenuItem1.Text = "File"
        BeendenToolStripMenuItem.Text = "Exit"
        GrösseToolStripMenuItem.Text = "Size"
        DatenbankToolStripMenuItem.Text = "Database"
        AnzeigenToolStripMenuItem.Text = "Show"
        BearbeitenToolStripMenuItem.Text = "Edit"
        HilfeToolStripMenuItem.Text = "Help"
        ÜberKartoNToolStripMenuItem.Text = "About Karto-N"
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' An ampersand makes the following letter the Alt access key, for example Alt+B for
        ' Beenden; the Hilfe and Über captions set below have none.
        ToolStripMenuItem1.Text = "&Datei"
        BeendenToolStripMenuItem.Text = "&Beenden"
        GrösseToolStripMenuItem.Text = "&Größe"
        DatenbankToolStripMenuItem.Text = "&Datenbank"
        AnzeigenToolStripMenuItem.Text = "&Anzeigen"
        BearbeitenToolStripMenuItem.Text = "&Bearbeiten"
        HilfeToolStripMenuItem.Text = "Hilfe"
        ÜberKartoNToolStripMenuItem.Text = "Über Karto-N"
    End Sub

    ''' <summary>
    ''' This entry opens the Vlm104x22x18 form, modelessly like the other size entries.
    ''' </summary>
    Private Sub X22x15ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles X22x15ToolStripMenuItem.Click
        Vlm104x22x18.Show()
    End Sub
End Class
