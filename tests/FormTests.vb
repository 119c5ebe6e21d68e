<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in a new empty current folder, where Form1 reads and writes metin2.cfg.
''' </summary>
Public Class FormTests
    Implements IDisposable

    ' A file as Button1_Click writes it, with values other than the defaults; ">" stands for a tab.
    Private Shared ReadOnly Saved As String() = (
        "WIDTH>>>>>1280 HEIGHT>>>>>1024 BPP>>>>>>32 FREQUENCY>>>>0 VSYNC>>>>>1 FPS_LIMIT>>>>75 " &
        "SOFTWARE_TILING>>>2 SHADOW_LEVEL>>>1 MUSIC_VOLUME>>>2 VOICE_VOLUME>>>1 GAMMA>>>>>4 WINDOWED>>>>1 " &
        "USE_DEFAULT_IME>>>0 NIGHT>>>1 PREMIUM>>>1 NOTIFY>>>1 SNOW>>>1 OUTLINE>>>1 PICKUP>>>1 SKILL_EFFECT>>>0 " &
        "BUFF_EFFECT>>>0 STAR_EFFECT>>>0 COSTUM_EFFECT>>>0 ARMOR_EFFECT>>>0 SWORD_EFFECT>>>0 ATACK_EFFECT>>>0 " &
        "ALL_EFFECT>>>0 FLAG_EFFECT>>>0 HELMET_EFFECT>>>0 SOFTWARE_CURSOR>>>1 COLORED_DAMAGE>>>1").Replace(">", vbTab).Split(" "c)

    ''' <summary>
    ''' Field initializers run before the constructor body, so this captures the folder from before
    ''' the change, and Dispose can restore it.
    ''' </summary>
    Private ReadOnly startFolder As String = Environment.CurrentDirectory
    ''' <summary>
    ''' A random name under the temp folder means each test starts without a metin2.cfg.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' The current directory belongs to the whole process, which is why the assembly attribute
        ' turns off parallel tests.
        Environment.CurrentDirectory = folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Restored first so the folder is no longer the current directory when it is deleted with
        ' its contents.
        Environment.CurrentDirectory = startFolder
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' The radio buttons that are checked when the controls hold Saved.
    ''' </summary>
    Private Shared Function SavedButtons(form As Form1) As RadioButton()
        ' Used to check the loaded state, and clicked one by one to rebuild that state before
        ' saving, so both tests depend on this list matching Saved.
        Return {form.vsynca, form.windowed, form.externalime, form.gecemodua, form.RadioButton26, form.RadioButton28,
                form.karyagisia, form.RadioButton18, form.pickupa, form.RadioButton3, form.RadioButton5, form.RadioButton7,
                form.RadioButton9, form.RadioButton11, form.RadioButton13, form.RadioButton15, form.RadioButton19,
                form.RadioButton21, form.RadioButton23, form.renkliHasara}
    End Function

    ''' <summary>
    ''' Shows Form1 as the program does. The load's own changes are the first of each control, so
    ''' they show no warning.
    ''' </summary>
    Private Shared Function Open() As Form1
        Dim form As New Form1
        ' Show runs the form's load, and any box raised during it is recorded and closed.
        Dim boxes = BoxesShownBy(AddressOf form.Show)
        ' The form is disposed before the assertion can throw, so a failing test leaves no window
        ' open.
        If boxes.Any() Then form.Dispose()
        Assert.Empty(boxes)
        Return form
    End Function

    ''' <summary>
    ''' Runs the action and gives back the titles of the message boxes it showed, closing each.
    ''' </summary>
    Private Shared Function BoxesShownBy(action As Action) As List(Of String)
        Dim titles As New List(Of String)
        ' A Forms timer ticks only while this thread pumps messages, as it does while a modal box
        ' waits; each tick treats every open form other than Form1 as a box.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' The open forms are copied first because Close changes
                                   ' Application.OpenForms during the loop.
                                   For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) TypeOf f IsNot Form1).ToList()
                                       titles.Add(box.Text)
                                       box.Close()
                                   Next
                               End Sub
        timer.Start()
        action()
        ' Disposing stops the timer, so it cannot close forms shown later on this thread.
        timer.Dispose()
        Return titles
    End Function

    ''' <summary>
    ''' Runs the body on a thread of its own, as the program has: under Mono, Application.Exit, which
    ''' "Uygula" and "İptal Et" call, ends the message loops of its thread for good.
    ''' </summary>
    Private Shared Sub OnOwnThread(body As Action)
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim thread As New Threading.Thread(Sub()
                                               Try
                                                   body()
                                               Catch e As Exception
                                                   ' Capture keeps the original stack trace, so an
                                                   ' assertion that fails inside the body still reports
                                                   ' where it failed.
                                                   failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(e)
                                               End Try
                                           End Sub)
        thread.Start()
        ' Join waits for the body to finish, so failure is final before it is read.
        thread.Join()
        ' Rethrowing on the calling thread makes the test fail; with no failure, nothing happens.
        failure?.Throw()
    End Sub

    <Fact>
    Sub StartOpensTheSettingsWindow()
        Dim shown As Form = Nothing
        OnOwnThread(Sub()
                        Dim timer As New Timer With {.Interval = 200}
                        ' The entry point's message loop drives this timer; the first open form is
                        ' kept and closed, which lets Invoke return.
                        AddHandler timer.Tick, Sub()
                                                   shown = Application.OpenForms.Cast(Of Form).FirstOrDefault()
                                                   If shown IsNot Nothing Then timer.Stop() : shown.Close()
                                               End Sub
                        timer.Start()
                        ' A single argument, an empty String array, stands for a command line with
                        ' no arguments.
                        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
                    End Sub)
        ' shown was written on the other thread, but Join has already ended it, so the value is
        ' complete.
        Assert.IsType(Of Form1)(shown)
        Assert.Equal("Ayarlar", shown.Text)
        Assert.NotNull(shown.Icon)
    End Sub

    <Fact>
    Sub ResolutionListHoldsEachModeOnce()
        Using form = Open()
            Assert.Equal({"800x600 16bpp", "800x600 32bpp", "1024x768 16bpp", "1024x768 32bpp", "1280x1024 32bpp", "1920x1080 32bpp"},
                         form.resolution.Items.Cast(Of String))
            ' With no file present, 1024x768 32bpp is the mode selected after load.
            Assert.Equal("1024x768 32bpp", form.resolution.SelectedItem)
        End Using
    End Sub

    <Fact>
    Sub FpsLimitFollowsTheChosenResolution()
        Using form = Open()
            form.resolution.SelectedItem = "1024x768 32bpp"
            Assert.Equal({"60", "75", "144"}, form.fpslimit.Items.Cast(Of String))
            form.fpslimit.SelectedItem = "75"
            form.resolution.SelectedItem = "1280x1024 32bpp"
            ' At 1280x1024 the earlier choice of 75 stays selected, while at 800x600 the selection
            ' becomes 60.
            Assert.Equal("75", form.fpslimit.SelectedItem)
            form.resolution.SelectedItem = "800x600 32bpp"
            Assert.Equal("60", form.fpslimit.SelectedItem)
        End Using
    End Sub

    <Fact>
    Sub LoadShowsTheFileInTheControls()
        ' Each element becomes one line: key, tabs, then value.
        File.WriteAllLines("metin2.cfg", Saved)
        Using form = Open()
            Assert.Equal("1280x1024 32bpp", form.resolution.SelectedItem)
            Assert.Equal("75", form.fpslimit.SelectedItem)
            Assert.Equal("4", form.gamma.SelectedItem)
            ' These match Saved directly: SOFTWARE_TILING 2, SHADOW_LEVEL 1, MUSIC_VOLUME 2 and
            ' VOICE_VOLUME 1 become indexes 2 and 1 and values 2 and 1.
            Assert.Equal({2, 1, 2, 1}, {form.tnl.SelectedIndex, form.shadow.SelectedIndex, form.music.Value, form.sfx.Value})
            Assert.All(SavedButtons(form), Sub(button) Assert.True(button.Checked, button.Name))
            Assert.True(form.imlecaktif.Checked)
        End Using
    End Sub

    ' FPS_LIMIT 0 takes the last rate and 100 the highest listed below it; a decimal MUSIC_VOLUME is
    ' mapped onto the scrollbar, and capped at 5.
    <Theory>
    <InlineData("0", "0.5", "144", 3)>
    <InlineData("100", "0.95", "75", 5)>
    Sub LoadMapsDecimalVolumesAndUnlistedFpsLimits(fpsLimit As String, musicVolume As String, fps As String, music As Integer)
        ' The file holds only five keys, so every other control keeps its default.
        File.WriteAllLines("metin2.cfg", {"WIDTH" & vbTab & "1024", "HEIGHT" & vbTab & "768", "BPP" & vbTab & "32",
                                          "FPS_LIMIT" & vbTab & fpsLimit, "MUSIC_VOLUME" & vbTab & musicVolume})
        Using form = Open()
            ' With 1024x768 32bpp listing 60, 75 and 144, FPS_LIMIT 0 gives the last entry, 144,
            ' and 100 gives 75, the highest entry below it.
            Assert.Equal(fps, form.fpslimit.SelectedItem)
            Assert.Equal(music, form.music.Value)
        End Using
    End Sub

    <Fact>
    Sub WithoutFileTheControlsTakeTheDefaults()
        Using form = Open()
            Assert.Equal({"1024x768 32bpp", "60", "3", "Otomatik", "Hepsi"},
                         {form.resolution.SelectedItem, form.fpslimit.SelectedItem, form.gamma.SelectedItem, form.tnl.SelectedItem, form.shadow.SelectedItem})
            Assert.Equal({5, 5}, {form.music.Value, form.sfx.Value})
            ' The other button of each pair from SavedButtons is the one checked by default.
            Assert.All({form.fullscreen, form.gameime, form.RadioButton4, form.RadioButton6, form.RadioButton8, form.RadioButton10,
                        form.RadioButton12, form.RadioButton14, form.RadioButton16, form.RadioButton20, form.RadioButton22,
                        form.RadioButton24, form.vsynck, form.renkliHasark}, Sub(button) Assert.True(button.Checked, button.Name))
        End Using
    End Sub

    <Fact>
    Sub ApplyWritesEveryKeyAndLoadsBackTheSame()
        ' Button1 ends this thread's message loops, so the whole sequence runs on a thread of its
        ' own.
        OnOwnThread(Sub()
                        Using form = Open()
                            ' Changes made after load can raise warnings; the wrapper closes them,
                            ' and their titles are ignored here.
                            BoxesShownBy(Sub()
                                             form.resolution.SelectedItem = "1280x1024 32bpp"
                                             form.fpslimit.SelectedItem = "75"
                                             form.gamma.SelectedItem = "4"
                                             form.tnl.SelectedIndex = 2
                                             form.shadow.SelectedIndex = 1
                                             form.music.Value = 2
                                             form.sfx.Value = 1
                                             form.imlecaktif.Checked = True
                                             For Each button In SavedButtons(form)
                                                 button.PerformClick()
                                             Next
                                             form.Button1.PerformClick()
                                         End Sub)
                        End Using
                        ' The comparison is line by line, so key order, the tab padding and every
                        ' value are fixed.
                        Assert.Equal(Saved, File.ReadAllLines("metin2.cfg"))
                        Using form = Open()
                            ' Loading the saved file and applying again without changes must write
                            ' the identical file.
                            form.Button1.PerformClick()
                        End Using
                        Assert.Equal(Saved, File.ReadAllLines("metin2.cfg"))
                        ' 1280x1024 is not listed at 16bpp, so no resolution is selected; a file without GAMMA
                        ' leaves no gamma selected. Then "Uygula" warns and leaves the file as it was.
                        For Each kept In {Saved.Select(Function(line) If(line.StartsWith("BPP"), "BPP" & vbTab & "16", line)),
                                          Saved.Where(Function(line) Not line.StartsWith("GAMMA"))}
                            File.WriteAllLines("metin2.cfg", kept)
                            Using form = Open()
                                ' Exactly one box titled "Uyarı" is expected, and the following
                                ' assertion shows the file was not written.
                                Assert.Equal({"Uyarı"}, BoxesShownBy(AddressOf form.Button1.PerformClick))
                            End Using
                            Assert.Equal(kept, File.ReadAllLines("metin2.cfg"))
                        Next
                    End Sub)
    End Sub

    <Fact>
    Sub CancelLeavesTheFileAsItWas()
        File.WriteAllLines("metin2.cfg", Saved)
        ' Bytes are compared, so even line endings and encoding must stay unchanged.
        Dim before = File.ReadAllBytes("metin2.cfg")
        OnOwnThread(Sub()
                        Using form = Open()
                            form.gamma.SelectedItem = "1"
                            form.Button2.PerformClick()
                        End Using
                    End Sub)
        Assert.Equal(before, File.ReadAllBytes("metin2.cfg"))
    End Sub

    <Fact>
    Sub WarningsSkipOnlyTheFirstChange()
        Using form = Open()
            ' The first click on windowed raises no warning, but switching back and clicking again
            ' does; externalime behaves the same way.
            Assert.Empty(BoxesShownBy(Sub() form.windowed.PerformClick()))
            form.fullscreen.PerformClick()
            Assert.Equal({"Uyarı"}, BoxesShownBy(Sub() form.windowed.PerformClick()))
            Assert.Empty(BoxesShownBy(Sub() form.externalime.PerformClick()))
            form.gameime.PerformClick()
            Assert.Equal({"Uyarı"}, BoxesShownBy(Sub() form.externalime.PerformClick()))
            ' tnl warns on its first change in this test, unlike the two radio pairs above.
            Assert.Equal({"Uyarı"}, BoxesShownBy(Sub() form.tnl.SelectedItem = "CPU"))
        End Using
    End Sub
End Class
