' Drives the real frm_main: clicks Browse... and answers the real dialogs from a Windows Forms
' Timer, as a user would. session.csv has four rows; broken.csv the same rows and two bad ones.
Public Class MainWindowTests
    Implements IDisposable
    ''' <summary>
    ''' Set by each LoadLog call and released in Dispose; the assertions read the window's controls
    ''' through it after the load has finished.
    ''' </summary>
    Dim form As frm_main
    ''' <summary>
    ''' Captions of the message boxes the LoadLog timer answered, in the order they appeared.
    ''' </summary>
    Dim errorBoxes As New List(Of String)

    <Fact>
    Public Sub Start_ShowsTheVersion()
        ' Runs the application's own startup instead of a bare frm_main, so the version label is
        ' filled in the way the real program fills it.
        Dim app As New Global.RC_Analyzer.My.MyApplication()
        Dim version As String = Nothing
        Dim check As New Timer With {.Interval = 200}
        AddHandler check.Tick, Sub()
                                   ' Stopped first so that a later tick cannot look for the window
                                   ' again after it has been closed.
                                   check.Stop()
                                   ' Single fails the test unless exactly one main window is open.
                                   Dim main As frm_main = Application.OpenForms.OfType(Of frm_main)().Single()
                                   version = main.lbl_version.Text
                                   main.Close()
                               End Sub
        check.Start()
        ' Run blocks until the main window closes, and the timer's ticks are handled inside its
        ' message loop.
        app.Run(New String() {})
        Assert.Equal("Version " & GetType(frm_main).Assembly.GetName().Version.ToString, version)
    End Sub

    <Fact>
    Public Sub Load_ShowsTheLogInformation()
        LoadLog("session.csv")
        Assert.Equal(LogPath("session.csv"), form.tbx_sourcefile.Text)
        Assert.Equal("Sunday practice", form.lbl_sessiontitle.Text)
        Assert.Equal("Max Tester", form.lbl_drivername.Text)
        Assert.Equal("12.06.2009 14:03", form.lbl_created.Text)
        Assert.Equal("Notes: Dry track, light wind", form.tbx_notes.Text)
    End Sub

    <Fact>
    Public Sub Load_ShowsTheGeneralFigures()
        LoadLog("session.csv")
        Assert.Equal("120 kph", form.lbl_topspeed.Text)
        Assert.Equal("55 kph", form.lbl_durchschnitt.Text)
        Assert.Equal("30.12 km", form.lbl_strecke.Text)
        Assert.Equal("1h 2min", form.lbl_zeitdauer.Text)
        Assert.Equal("1000 m", form.lbl_maxaltitude.Text)
        Assert.Equal("900 m", form.lbl_altitudediff.Text)
    End Sub

    <Fact>
    Public Sub Load_ListsTheGpsTracks()
        LoadLog("session.csv")
        Assert.Equal(New String() {
            "Time | Latitude | Longitude | Altitude | Satelites",
            "0s | 48.1 | 11.5 | 100m | 1.25G | 0",
            "1000s | 48.11 | 11.51 | 400m | 0.5G | 1",
            "2000s | 48.12 | 11.52 | 1000m | 0G | 2",
            "3725s | 48.13 | 11.53 | 250m | 0G | 3"}, form.lbx_gpstracks.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub Load_DrawsTheSpeedGraphAndTheAltitudeProfile()
        LoadLog("session.csv")
        ' Four rows are spread over x = 25 to 445: 25, 130, 235, 340.
        Dim speed As Bitmap = Render(form.TabPage2)
        ' Accepts any colour whose blue exceeds red and green by more than 30, so shaded pixels
        ' along the line also count as navy.
        Dim navy As Func(Of Color, Boolean) = Function(c) c.B > c.R + 30 AndAlso c.B > c.G + 30
        ' The ranges allow a few pixels of drawing slack. Column 400 lies past the last point at
        ' 340, so nothing should be drawn there.
        Assert.InRange(TopmostIn(speed, 130, navy), 128, 132)
        Assert.InRange(TopmostIn(speed, 340, navy), 208, 212)
        Assert.Equal(-1, TopmostIn(speed, 400, navy))
        Dim profile As Bitmap = Render(form.TabPage10)
        ' Exact match, so only the profile fill counts.
        Dim burlyWood As Func(Of Color, Boolean) = Function(c) c.ToArgb = Color.BurlyWood.ToArgb
        Assert.InRange(TopmostIn(profile, 235, burlyWood), 83, 85)
        Assert.InRange(TopmostIn(profile, 130, burlyWood), 183, 185)
        Assert.Equal(-1, TopmostIn(profile, 400, burlyWood))
    End Sub

    <Fact>
    Public Sub Load_SkipsRowsThatFailToParse()
        LoadLog("broken.csv")
        ' Each of the two bad rows raises its own box, and the good rows still load.
        Assert.Equal({"Fehler", "Fehler"}, errorBoxes)
        ' The header plus the four good rows.
        Assert.Equal(5, form.lbx_gpstracks.Items.Count)
        Assert.Equal("120 kph", form.lbl_topspeed.Text)
        Assert.Equal("55 kph", form.lbl_durchschnitt.Text)
        Assert.Equal("900 m", form.lbl_altitudediff.Text)
    End Sub

    <Fact>
    Public Sub Load_OfALockedFile_ShowsAnErrorAndEnablesTheWindowAgain()
        ' FileShare.None keeps the file locked for the whole load, so the form's attempt to read
        ' it fails.
        Using File.Open(LogPath("session.csv"), FileMode.Open, FileAccess.Read, FileShare.None)
            LoadLog("session.csv")
        End Using
        Assert.Equal({"Fehler"}, errorBoxes)
        Assert.True(form.Enabled)
    End Sub

    <Fact>
    Public Sub Cancel_ChangesNothing()
        ' Nothing makes the timer press Cancel in the file dialog.
        LoadLog(Nothing)
        Assert.Equal("", form.tbx_sourcefile.Text)
        ' These are the values the window shows before any log is loaded.
        Assert.Equal("-", form.lbl_sessiontitle.Text)
        Assert.Equal("0 kph", form.lbl_topspeed.Text)
        Assert.Empty(form.lbx_gpstracks.Items)
    End Sub

    Private Shared Function LogPath(ByVal name As String) As String
        ' The logs are looked up next to the test assembly.
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name)
    End Function

    ' Shows a new main window and clicks Browse...; the file dialog gets the log's path and Open,
    ' or Cancel when name is Nothing, and each error box gets OK and its caption noted.
    Private Sub LoadLog(ByVal name As String)
        form = New frm_main()
        form.Show()
        Dim answer As New Timer With {.Interval = 100}
        AddHandler answer.Tick, Sub()
                                    ' ToList takes a snapshot, because clicking a button closes
                                    ' its dialog and changes OpenForms during the loop.
                                    For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        ' The main window and forms that are already hidden are
                                        ' left alone.
                                        If dialog Is form OrElse Not dialog.Visible Then Continue For
                                        Dim buttons = AllControls(dialog).OfType(Of Button)().ToList()
                                        ' A form with an editable combo box is taken for the file
                                        ' dialog. Any other visible form is answered as an error
                                        ' box.
                                        Dim fileName = AllControls(dialog).OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                                        If fileName Is Nothing Then
                                            errorBoxes.Add(dialog.Text)
                                            buttons.First(Function(b) b.Text = "OK").PerformClick()
                                        ElseIf name Is Nothing Then
                                            buttons.First(Function(b) b.Text = "Cancel").PerformClick()
                                        Else
                                            fileName.Text = LogPath(name)
                                            buttons.First(Function(b) b.Text = "Open").PerformClick()
                                        End If
                                    Next
                                End Sub
        answer.Start()
        ' PerformClick returns only after the browse handler has finished, so the timer answers
        ' each modal dialog from inside that dialog's message loop.
        form.bt_browse.PerformClick()
        ' Stopped so that the timer cannot answer dialogs raised later by the test's assertions.
        answer.Stop()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The null check is needed because Start_ShowsTheVersion never calls LoadLog, so form
        ' stays Nothing.
        form?.Dispose()
    End Sub

    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        ' Walks the control tree depth-first, yielding each control before its children, so nested
        ' buttons and combo boxes are found.
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Private Shared Function Render(ByVal page As TabPage) As Bitmap
        Dim image As New Bitmap(page.Width, page.Height)
        page.DrawToBitmap(image, New Rectangle(0, 0, page.Width, page.Height))
        Return image
    End Function

    ' The first y from the top in column x whose colour matches, or -1.
    Private Shared Function TopmostIn(ByVal image As Bitmap, ByVal x As Integer, ByVal matches As Func(Of Color, Boolean)) As Integer
        ' Scans from y = 0 downwards, so the first hit is the highest drawn pixel in that column.
        For y = 0 To image.Height - 1
            If matches(image.GetPixel(x, y)) Then Return y
        Next
        Return -1
    End Function
End Class
