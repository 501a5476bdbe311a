''' <summary>
''' Each test starts the program at its entry point, on a thread of its own, and works its
''' menus in the program's own message loop until the main window closes.
''' </summary>
Public Class KartoNTests

    ''' <summary>
    ''' Runs aktion once a form of type T is shown, from its next Paint: a message that the
    ''' form's message loop dispatches as it does a click.
    ''' </summary>
    Private Shared Sub WennGezeigt(Of T As Form)(ByVal aktion As Action(Of T))
        ' Declared before it is assigned so that the lambda can name itself and remove its own
        ' handler.
        Dim suchen As EventHandler = Nothing
        suchen = Sub()
                     ' Idle is raised whenever the message loop runs out of messages, so this
                     ' search repeats until a visible form of type T is open; hidden forms are
                     ' skipped.
                     Dim fenster As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                     If fenster Is Nothing Then Return
                     ' Unhooking before anything else makes the search succeed at most once, even
                     ' if Idle fires again before the form paints.
                     RemoveHandler Application.Idle, suchen
                     Dim malen As PaintEventHandler = Nothing
                     malen = Sub()
                                 ' Removing the handler before aktion runs means a repaint caused
                                 ' by aktion does not run it a second time.
                                 RemoveHandler fenster.Paint, malen
                                 aktion(fenster)
                             End Sub
                     AddHandler fenster.Paint, malen
                     ' Invalidate asks for the Paint that runs aktion, even if the form had
                     ' already painted before the handler was attached.
                     fenster.Invalidate()
                 End Sub
        AddHandler Application.Idle, suchen
    End Sub

    ''' <summary>Starts the program and runs schritt with the main window that the start made.</summary>
    Private Shared Sub Starten(ByVal schritt As Action(Of Form1))
        ' Set on the program thread and read only after Join has returned.
        Dim fehler As Exception = Nothing
        Dim programm As New Thread(Sub()
                                       Try
                                           ' Registered before the entry point runs, so schritt
                                           ' runs inside the program's own message loop once the
                                           ' main window is visible and paints.
                                           WennGezeigt(schritt)
                                           ' Invoke returns only when the entry point returns,
                                           ' which is after the main window closes. Reflection
                                           ' wraps any exception from the program in
                                           ' TargetInvocationException, and the catch unwraps it.
                                           GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
                                       Catch ex As TargetInvocationException
                                           fehler = ex.InnerException
                                       End Try
                                   End Sub)
        ' As a background thread, a program that never ends does not keep the test process alive
        ' after the Join below times out.
        programm.IsBackground = True
        ' Windows Forms needs a single-threaded apartment, and it must be set before Start.
        programm.SetApartmentState(ApartmentState.STA)
        programm.Start()
        ' Join returns False when the program still runs after 30 seconds, and the test then
        ' fails.
        Assert.True(programm.Join(TimeSpan.FromSeconds(30)), "The program did not end.")
        ' Rethrows the program's exception on the test thread so the failing test reports it.
        If fehler IsNot Nothing Then Throw New Exception("The program failed.", fehler)
    End Sub

    ''' <summary>Raises a control's Click event, as a mouse click does.</summary>
    Private Shared Sub Klicken(ByVal steuerelement As Control)
        ' OnClick is protected, so reflection is used to raise Click on controls such as
        ' PictureBox, which have no public PerformClick.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(steuerelement, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The order of these eight texts is the order of the expected arrays in the language test.
    ''' </summary>
    Private Shared Function MenüTexte(ByVal f As Form1) As String()
        Return New String() {f.ToolStripMenuItem1.Text, f.BeendenToolStripMenuItem.Text, f.GrösseToolStripMenuItem.Text,
            f.DatenbankToolStripMenuItem.Text, f.AnzeigenToolStripMenuItem.Text, f.BearbeitenToolStripMenuItem.Text,
            f.HilfeToolStripMenuItem.Text, f.ÜberKartoNToolStripMenuItem.Text}
    End Function

    <Fact>
    Public Sub Start_ShowsMainWindowWithMenusAndFlags()
        ' Results are copied out of the program's thread and are asserted only after Starten has
        ' returned.
        Dim titel As String = Nothing
        Dim menüs As String() = Nothing
        Dim tipps As String() = Nothing
        Dim bilder As Boolean = False
        Starten(Sub(f)
                    titel = f.Text
                    menüs = f.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text.Trim()).ToArray()
                    Dim flaggen As PictureBox() = {f.PictureBox1, f.PictureBox2, f.PictureBox3, f.PictureBox4}
                    ' Only the text before the first carriage return is compared, so a tooltip
                    ' made of "Deutsch", a carriage return and more lines yields "Deutsch".
                    tipps = flaggen.Select(Function(p) f.ToolTip1.GetToolTip(p).Split(ChrW(13))(0)).ToArray()
                    bilder = flaggen.All(Function(p) p.Image IsNot Nothing) AndAlso f.ImageList1.Images.Count = 2
                    ' Closing the main window ends the message loop, which lets the entry point
                    ' return and Join succeed.
                    f.Close()
                End Sub)
        Assert.Equal("KartoN", titel)
        Assert.Equal(New String() {"&Datei", "&Größe", "&Datenbank", "&?"}, menüs)
        Assert.Equal(New String() {"Deutsch", "English", "Nederlands", "Polsky"}, tipps)
        Assert.True(bilder)
    End Sub

    <Fact>
    Public Sub Flags_SwitchMenuToEnglishAndBackToGerman()
        Dim englisch As String() = Nothing
        Dim deutsch As String() = Nothing
        Starten(Sub(f)
                    Klicken(f.PictureBox2)
                    englisch = MenüTexte(f)
                    Klicken(f.PictureBox1)
                    deutsch = MenüTexte(f)
                    f.Close()
                End Sub)
        Assert.Equal(New String() {"File", "Exit", "Size", "Database", "Show", "Edit", "Help", "About Karto-N"}, englisch)
        Assert.Equal(New String() {"&Datei", "&Beenden", "&Größe", "&Datenbank", "&Anzeigen", "&Bearbeiten", "Hilfe", "Über Karto-N"}, deutsch)
    End Sub

    <Fact>
    Public Sub Beenden_Nein_KeepsMainWindowAndAsksAgain()
        Dim gefragt As Integer = 0
        Dim offen As Boolean = False
        Starten(Sub(f)
                    ' Each round registers a new one-shot watcher before the click, because the
                    ' previous watcher has already removed itself.
                    For i As Integer = 1 To 2
                        WennGezeigt(Of Ende)(Sub(d)
                                              ' Modal is counted so that the test passes only if
                                              ' the dialog was shown modally both times.
                                              If d.Modal Then gefragt += 1
                                              d.NeinButton.PerformClick()
                                          End Sub)
                        ' With a modal dialog, PerformClick returns only after Nein has closed it,
                        ' because the Paint that clicks Nein is dispatched by the dialog's own
                        ' loop.
                        f.BeendenToolStripMenuItem.PerformClick()
                    Next
                    offen = f.Visible
                    f.Close()
                End Sub)
        Assert.Equal(2, gefragt)
        Assert.True(offen)
    End Sub

    <Fact>
    Public Sub Beenden_Ja_EndsProgram()
        Dim hauptfenster As Form1 = Nothing
        Starten(Sub(f)
                    hauptfenster = f
                    ' Ja ends the message loop itself, so this step never closes f.
                    WennGezeigt(Of Ende)(Sub(d) d.JaButton.PerformClick())
                    f.BeendenToolStripMenuItem.PerformClick()
                End Sub)
        ' A main window that has been closed is disposed, so IsDisposed shows that Ja really
        ' closed it.
        Assert.True(hauptfenster.IsDisposed)
    End Sub

    <Fact>
    Public Sub GrösseEntries_OpenTheirWindowsAsChildrenOfMainWindow()
        Dim kinder As New List(Of Form)
        Starten(Sub(f)
                    For Each eintrag As ToolStripMenuItem In {f.X26x16ToolStripMenuItem, f.X22x15ToolStripMenuItem, f.X50x25ToolStripMenuItem1}
                        eintrag.PerformClick()
                        kinder.Add(f.ActiveMdiChild)
                        ' Closing the first window before the second click lets the test check
                        ' that the entry opens a window again after its earlier one is gone.
                        f.ActiveMdiChild.Close()
                        eintrag.PerformClick()
                        kinder.Add(f.ActiveMdiChild)
                    Next
                    f.Close()
                End Sub)
        Assert.Equal({GetType(Mtx90x26x16), GetType(Mtx90x26x16), GetType(Vlm104x22x18), GetType(Vlm104x22x18), GetType(Flm150x50x25), GetType(Flm150x50x25)}, kinder.Select(Function(k) k.GetType()))
        ' Six distinct objects show that each click created a new window rather than reusing an
        ' earlier one.
        Assert.Equal(6, kinder.Distinct().Count())
    End Sub

    <Fact>
    Public Sub Zuschnitt_SpansLengthPlusTwoHeightsByTwoWidthsPlusTwoHeights()
        Dim umriss As RectangleF = Nothing
        Starten(Sub(f)
                    f.X26x16ToolStripMenuItem.PerformClick()
                    ' Union of the six parts gives the cut-out's bounding box. For 90x26x16 the
                    ' parts span x from 0 to 16+90+16=122 and y from 0 to 16+26+16+26=84.
                    umriss = CType(f.ActiveMdiChild, Karton).Zuschnitt().Aggregate(AddressOf RectangleF.Union)
                    f.Close()
                End Sub)
        ' 90 + 2 * 16 = 122 wide and 2 * 26 + 2 * 16 = 84 high, with the top left corner at the
        ' origin.
        Assert.Equal(New RectangleF(0, 0, 90 + 2 * 16, 2 * 26 + 2 * 16), umriss)
    End Sub

    <Fact>
    Public Sub ÜberKartoN_ShowsProductNameAndVersion()
        Dim texte As String() = Nothing
        Starten(Sub(f)
                    WennGezeigt(Of AboutBox1)(Sub(a)
                                               texte = {a.Text, a.LabelProductName.Text, a.LabelVersion.Text}
                                               a.OKButton.PerformClick()
                                               ' The about box and the main window are both closed
                                               ' here, so the loop ends once the texts have been
                                               ' read.
                                               f.Close()
                                           End Sub)
                    f.ÜberKartoNToolStripMenuItem.PerformClick()
                End Sub)
        Dim programm As Assembly = GetType(Form1).Assembly
        ' My.Application.Info takes ProductName from this attribute and Version from the assembly
        ' name, so the expected texts come from the same data.
        Dim produkt As String = programm.GetCustomAttribute(Of AssemblyProductAttribute)().Product
        Assert.Equal({"Über " & produkt, produkt, "Version " & programm.GetName().Version.ToString()}, texte)
    End Sub

End Class
