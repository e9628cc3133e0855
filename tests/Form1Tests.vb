''' <summary>
''' Each test opens the real Form1 as the program does, raises its controls' own events and reads
''' back what the user sees.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ' The sound device for these tests is ALSA's file plugin: opening it to play creates this file.
    Private Shared ReadOnly Sound_File As String = IO.Path.Combine(IO.Path.GetTempPath(), "phc-tests-sound.raw")
    Private ReadOnly Form As Form1

    ''' <summary>
    ''' Runs once, before the first test creates a Form1, so ALSA reads this configuration whenever
    ''' the form later opens the sound device.
    ''' </summary>
    Shared Sub New()
        Dim Config As String = IO.Path.Combine(IO.Path.GetTempPath(), "phc-tests-asound.conf")
        ' Loads the system ALSA configuration and then replaces the default PCM with a file
        ' plugin. The plugin writes raw samples to Sound_File and sends playback to the null
        ' device, so tests hear nothing but can see that a sound was played.
        IO.File.WriteAllText(Config, "</usr/share/alsa/alsa.conf>" & vbLf &
            "pcm.!default { type file slave.pcm ""null"" file """ & Sound_File & """ format ""raw"" }" & vbLf)
        Environment.SetEnvironmentVariable("ALSA_CONFIG_PATH", Config)
    End Sub

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from a freshly shown form in
    ''' its default state and Dispose closes it afterwards.
    ''' </summary>
    Public Sub New()
        Form = New Form1()
        Form.Show()
        ' Lets the window manager map and place the window before a test starts.
        Soon(Function() False, 0.3)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    Private Sub Raise(Name As String, Handler As String, e As EventArgs)
        ' Calls the protected On-method of Control (OnClick, OnMouseDown and so on) on the named
        ' direct child of the form. This raises the same event a user action would, so the form's
        ' own handlers run. DoEvents then processes any messages those handlers queued.
        GetType(Control).GetMethod(Handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Form.Controls(Name), {e})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clicks the named controls in the given order, so a sequence such as "L2K", "LColor" sets the
    ''' second card before toggling suited.
    ''' </summary>
    Private Sub Click(ParamArray Names() As String)
        For Each Name In Names
            Raise(Name, "OnClick", EventArgs.Empty)
        Next
    End Sub

    Private Sub Drag(Handler As String, X As Integer, Y As Integer)
        ' The event args below carry zero coordinates, so the drag can only follow the real
        ' cursor. The test waits until Control.MousePosition reports the new point before raising
        ' the event.
        Cursor.Position = New Point(X, Y)
        Soon(Function() Control.MousePosition = Cursor.Position)
        Raise("Move_picturebox", Handler, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
    End Sub

    Private Function Shown_Value() As String
        Return Form.Controls("LValue").Text
    End Function

    Private Function Back(Name As String) As Color
        Return Form.Controls(Name).BackColor
    End Function

    Private Function Sound_Icon() As Color
        ' The top-left pixel acts as a fingerprint of the icon, compared with the same pixel of a
        ' resource bitmap.
        Return CType(CType(Form.Controls("Sound_picturebox"), PictureBox).Image, Bitmap).GetPixel(0, 0)
    End Function

    Private Function Resource_Icon(Name As String) As Color
        ' My.Resources properties are Friend and Shared, hence the NonPublic and Static lookup on
        ' the generated type.
        Dim Resources As Type = GetType(Form1).Assembly.GetType("PHC.My.Resources.Resources")
        Dim Icon As Bitmap = Resources.GetProperty(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        Return Icon.GetPixel(0, 0)
    End Function

    ' Waits, two seconds unless told otherwise, for what the window or the sound device does in the background.
    Private Function Soon(Condition As Func(Of Boolean), Optional Seconds As Double = 2) As Boolean
        ' Pumps messages every 50 ms until the condition holds or the time runs out. The final
        ' call re-checks the condition, so a success in the last interval still counts.
        Dim Until As Date = Now.AddSeconds(Seconds)
        While Not Condition() AndAlso Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        End While
        Return Condition()
    End Function

    Private Function Played() As Boolean
        ' True only if the sound file appears within two seconds, so callers delete it first.
        Return Soon(Function() IO.File.Exists(Sound_File))
    End Function

    <Fact>
    Public Sub Start_opens_centred_on_offsuit_AA()
        ' Confirms the program's entry point is declared on Form1, so the app starts with this
        ' form.
        Assert.Same(GetType(Form1), GetType(Form1).Assembly.EntryPoint.DeclaringType)
        Assert.Equal("Poker Heads-up Calculator", Form.Text)
        Assert.Equal(FormBorderStyle.None, Form.FormBorderStyle)
        ' Where the window stands on the screen, as X reports it.
        Dim Area As Rectangle = Screen.PrimaryScreen.WorkingArea
        Dim Place As Point = Form.PointToScreen(Point.Empty)
        ' Integer-division centring: for a working area 1920 wide starting at 0 and a form 400
        ' wide, the expected X is 760, with ±2 pixels of tolerance below.
        Dim Centred As New Point(Area.Left + (Area.Width - Form.Width) \ 2, Area.Top + (Area.Height - Form.Height) \ 2)
        Assert.InRange(Place.X, Centred.X - 2, Centred.X + 2)
        Assert.InRange(Place.Y, Centred.Y - 2, Centred.Y + 2)
        Assert.Equal("85 %", Shown_Value())
        Assert.Equal(Color.DodgerBlue, Form.Controls("LValue").ForeColor)
        Assert.Equal(Color.Yellow, Back("L1A"))
        Assert.Equal(Color.Yellow, Back("L2A"))
        Assert.Equal(Color.Silver, Back("LColor"))
        Assert.Equal(Resource_Icon("sound_yes_24x24"), Sound_Icon())
    End Sub

    <Fact>
    Public Sub First_card_highlights_its_rank_alone_and_recalculates()
        Click("L1K")
        Assert.Equal("66 %", Shown_Value())
        ' Iterating the string yields each rank character, building names from L1A through L12.
        For Each Rank In "AKQJT98765432"
            Assert.Equal(If(Rank = "K"c, Color.Yellow, Color.Silver), Back("L1" & Rank))
        Next
        Assert.Equal(Color.Yellow, Back("L2A"))
    End Sub

    <Fact>
    Public Sub Second_card_highlights_its_rank_alone_and_order_does_not_matter()
        Click("L25")
        Assert.Equal("60 %", Shown_Value())
        For Each Rank In "AKQJT98765432"
            Assert.Equal(If(Rank = "5"c, Color.Yellow, Color.Silver), Back("L2" & Rank))
        Next
        ' A5 offsuit shows 60 %, and suited shows 62 %. Swapping the two cards while staying
        ' suited must keep 62 %.
        Click("LColor")
        Assert.Equal("62 %", Shown_Value())
        Click("L2K", "L15", "L2A")
        Assert.Equal("62 %", Shown_Value())
        Click("LColor")
        Assert.Equal("60 %", Shown_Value())
    End Sub

    <Fact>
    Public Sub Suited_toggles_and_reads_the_suited_table()
        Click("L2K", "LColor")
        Assert.Equal(Color.Yellow, Back("LColor"))
        Assert.Equal("68 %", Shown_Value())
        Click("LColor")
        Assert.Equal(Color.Silver, Back("LColor"))
        Assert.Equal("66 %", Shown_Value())
    End Sub

    <Fact>
    Public Sub A_pair_cannot_be_suited()
        Click("LColor")
        Assert.Equal(Color.Silver, Back("LColor"))
        Assert.Equal("85 %", Shown_Value())
        ' K then suited gives AK suited, and making the first card K forms a pair, which clears
        ' suited (KK shows 83 %).
        Click("L2K", "LColor", "L1K")
        Assert.Equal(Color.Silver, Back("LColor"))
        Assert.Equal("83 %", Shown_Value())
        ' AK suited turns into AA when the second card becomes A, so suited is cleared again.
        Click("L1A", "L2K", "LColor", "L2A")
        Assert.Equal(Color.Silver, Back("LColor"))
        Assert.Equal("85 %", Shown_Value())
    End Sub

    <Fact>
    Public Sub Value_colour_follows_the_bands_at_their_edges()
        ' Each tuple holds the two cards to click, the expected text and its colour, taken on both
        ' sides of each band edge, e.g. 39 % red against 40 % salmon.
        For Each Band In {({"L17", "L23"}, "39 %", Color.Red), ({"L18", "L23"}, "40 %", Color.Salmon),
                          ({"L1Q", "L22"}, "49 %", Color.Salmon), ({"L1Q", "L23"}, "50 %", Color.Yellow),
                          ({"L1A", "L26"}, "59 %", Color.Yellow), ({"L1A", "L27"}, "60 %", Color.LimeGreen),
                          ({"L18", "L28"}, "69 %", Color.LimeGreen), ({"L19", "L29"}, "72 %", Color.DodgerBlue)}
            Click(Band.Item1)
            Assert.Equal(Band.Item2, Shown_Value())
            Assert.Equal(Band.Item3, Form.Controls("LValue").ForeColor)
        Next
    End Sub

    <Fact>
    Public Sub Sound_switch_swaps_the_icon()
        Click("Sound_picturebox")
        Assert.Equal(Resource_Icon("sound_no_24x24"), Sound_Icon())
        Click("Sound_picturebox")
        Assert.Equal(Resource_Icon("sound_yes_24x24"), Sound_Icon())
    End Sub

    <Fact>
    Public Sub Click_sound_plays_on_every_click_while_sound_is_on()
        ' Sound starts on, so this switches it off. The loop's first click switches it back on and
        ' must itself play.
        Click("Sound_picturebox")
        For Each Control_Name In {"Sound_picturebox", "L1K", "L2Q", "LColor", "Minimize_picturebox", "Close_picturebox"}
            IO.File.Delete(Sound_File)
            Click(Control_Name)
            Assert.True(Played(), Control_Name)
        Next
    End Sub

    <Fact>
    Public Sub Sound_off_mutes_every_click()
        ' The file is deleted after the switching click, so only the five muted clicks are tested.
        Click("Sound_picturebox")
        IO.File.Delete(Sound_File)
        Click("L1K", "L2Q", "LColor", "Minimize_picturebox", "Close_picturebox")
        Assert.False(Played())
    End Sub

    <Fact>
    Public Sub Minimise_minimises_the_window()
        Click("Minimize_picturebox")
        Assert.True(Soon(Function() Form.WindowState = FormWindowState.Minimized))
    End Sub

    <Fact>
    Public Sub Move_drags_the_window_by_the_cursor_travel()
        Dim Start As Point = Form.Location
        ' Cursor travel is (30,20) and then (10,-10), so the window must end up 40 right and 10
        ' down from where it started.
        Drag("OnMouseDown", 300, 300)
        Drag("OnMouseMove", 330, 320)
        Drag("OnMouseMove", 340, 310)
        Drag("OnMouseUp", 340, 310)
        Assert.True(Soon(Function() Form.Location = New Point(Start.X + 40, Start.Y + 10)), Form.Location.ToString())
    End Sub

    <Fact>
    Public Sub Moving_over_the_icon_without_a_press_moves_nothing()
        Dim Start As Point = Form.Location
        ' Moves before the press and after the release, and a press and release at the same point,
        ' must leave the window where it was.
        Drag("OnMouseMove", 300, 300)
        Drag("OnMouseMove", 350, 350)
        Drag("OnMouseDown", 350, 350)
        Drag("OnMouseUp", 350, 350)
        Drag("OnMouseMove", 380, 390)
        Assert.Equal(Start, Form.Location)
    End Sub

    <Fact>
    Public Sub Close_closes_the_window()
        Click("Close_picturebox")
        ' A form opened with Show is disposed when it closes, so IsDisposed shows the click closed
        ' the window.
        Assert.True(Form.IsDisposed)
    End Sub

End Class
