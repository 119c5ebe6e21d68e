''' <summary>
''' Loads a tab-separated key/value settings file from the working directory into the form's
''' controls, lets the user change them, and writes every key back when Button1 is clicked.
''' Form1_Load fills the resolution list from ClassDisplay. It then reads the file line by line,
''' matching each line by its key prefix and mostly by its last character; with no file it applies
''' fixed defaults. Selecting a resolution fires FillFpsLimits, which rebuilds the FPS list for that
''' mode, so the resolution must be chosen before a saved FPS value can be matched. Three change
''' counters keep the warning handlers quiet for the first event after loading.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Exits without writing the settings file, so any changes made on the form are dropped.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Resolution text built up from the WIDTH, HEIGHT and BPP lines in turn, e.g. "1024", then
    ''' "1024x768", then "1024x768 32bpp", and then matched against the resolution items.
    ''' </summary>
    Dim reso_string As String = ""

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Reset before any control is set below, so the first change event those settings raise is
        ' swallowed instead of showing a warning.
        windowedChanges = 0
        externalimeChanges = 0
        tnlChanges = 0
        Dim objDisplay As New ClassDisplay(Screen.PrimaryScreen.DeviceName)

        ' Each entry's Total becomes one item; FillFpsLimits and Button1_Click both split items in
        ' the "WxH Nbpp" shape.
        For x As Integer = 0 To objDisplay.ScreenResolutions.Count - 1
            resolution.Items.Add(objDisplay.ScreenResolutions(x).Total)
        Next

        ' Set before reading, so these stay if the file has no VSYNC or COLORED_DAMAGE line.
        vsynck.Checked = True
        renkliHasark.Checked = True

        If System.IO.File.Exists("metin2.cfg") Then
            Dim lines As String() = IO.File.ReadAllLines("metin2.cfg")
            For Each line As String In lines
                If line.StartsWith("WIDTH") Then
                    ' The line's ending is compared with every known width, and the last match in
                    ' list order wins; assignment rather than appending makes this the start of
                    ' the text.
                    For i As Integer = 0 To objDisplay.ScreenWidth.Count - 1
                        If line.EndsWith(objDisplay.ScreenWidth(i).Total) Then
                            reso_string = objDisplay.ScreenWidth(i).Total
                        End If
                    Next
                End If
                If line.StartsWith("HEIGHT") Then
                    For i As Integer = 0 To objDisplay.ScreenHeight.Count - 1
                        If line.EndsWith(objDisplay.ScreenHeight(i).Total) Then
                            ' Only the first matching height is appended; the "x" check stops a
                            ' later match from adding a second "x" part.
                            If Not reso_string.Contains("x") Then
                                reso_string += "x" & objDisplay.ScreenHeight(i).Total
                            End If
                        End If
                    Next
                End If

                If line.StartsWith("BPP") Then
                    ' A line ending in 32 or 16 adds " 32bpp" or " 16bpp"; any other depth adds
                    ' nothing, and the text then matches only items that contain it as it is.
                    For Each item As String In {"32", "16"}
                        If line.EndsWith(item) Then
                            reso_string += " " & item & "bpp"
                        End If
                    Next
                    ' Setting SelectedIndex fires resolution_SelectedIndexChanged, which fills
                    ' fpslimit for that mode, so FPS_LIMIT is matched against those items only
                    ' when it comes after BPP, as Button1_Click writes it. If several items
                    ' contain the text, the last one stays selected.
                    For i As Integer = 0 To Me.resolution.Items.Count - 1
                        If resolution.Items(i).Contains(reso_string) Then
                            resolution.SelectedIndex = i
                        End If
                    Next
                End If
                If line.StartsWith("GAMMA") Then
                    ' Only the final character is used, so the value is read as one digit; the
                    ' last gamma item containing that character is selected.
                    Dim chars As Char() = line.ToCharArray
                    For i As Integer = 0 To gamma.Items.Count - 1
                        If gamma.Items(i).Contains(chars.Last.ToString) Then
                            gamma.SelectedIndex = i
                        End If
                    Next
                End If
                If line.StartsWith("VSYNC") Then
                    If line.EndsWith("1") Then
                        vsynca.Checked = True
                    Else
                        vsynck.Checked = True
                    End If
                End If
                If line.StartsWith("FPS_LIMIT") Then
                    ' Substring(9) drops the nine-character key and leaves the tab-padded value
                    ' for Trim.
                    Dim savedFps As String = line.Substring(9).Trim()
                    Dim idx As Integer = fpslimit.Items.IndexOf(savedFps)
                    If idx >= 0 Then
                        fpslimit.SelectedIndex = idx
                    ElseIf savedFps = "0" Then
                        If fpslimit.Items.Count > 0 Then
                            fpslimit.SelectedIndex = fpslimit.Items.Count - 1
                        End If
                    Else
                        ' Otherwise the last item, in list order, whose number is at most the
                        ' saved one is chosen. Example: items "59", "60", "144" and a saved "100"
                        ' give index 1 ("60"). If none qualifies, the selection is left alone and
                        ' the check at the end of this method may set it.
                        Dim targetFps As Integer = 0
                        Integer.TryParse(savedFps, targetFps)
                        Dim best As Integer = -1
                        For i As Integer = 0 To fpslimit.Items.Count - 1
                            Dim itemVal As Integer = 0
                            If Integer.TryParse(fpslimit.Items(i).ToString(), itemVal) Then
                                If itemVal <= targetFps Then
                                    best = i
                                End If
                            End If
                        Next
                        If best >= 0 Then
                            fpslimit.SelectedIndex = best
                        End If
                    End If
                End If
                If line.StartsWith("MUSIC_VOLUME") Then
                    Dim degiskenadi As String = "MUSIC_VOLUME"
                    Dim parts() As String
                    Dim volumeText As String
                    ' Splitting on the key name leaves the value text in parts(1).
                    parts = Split(line, degiskenadi)
                    volumeText = parts(1).Trim
                    ' A value with a decimal point is mapped through 100·(10^(V/5 − 1) − 0.1) and
                    ' capped at 5. Example: 0.5 gives 10^-0.9 ≈ 0.126, minus 0.1, times 100 ≈ 2.6;
                    ' 1.0 gives about 5.85 and is capped to 5. A value without a point is assigned
                    ' as it stands.
                    If (volumeText.Contains(".")) Then
                        Dim MusicVolume As Double = Val(volumeText)
                        Dim MusicLevel = (Math.Pow(10, -1 + MusicVolume / 5) - 0.1F) * 100
                        If (MusicLevel > 5) Then
                            music.Value = 5
                        Else
                            music.Value = MusicLevel
                        End If
                    Else
                        music.Value = volumeText
                    End If

                End If
                If line.StartsWith("VOICE_VOLUME") Then
                    ' Only the last character is read, so the volume is taken as a single digit
                    ' and converted when assigned.
                    Dim chars As Char() = line.ToCharArray
                    sfx.Value = chars.Last.ToString
                End If
                ' SetWindowed keeps windowed and fullscreen opposite. A change to windowed raises
                ' Windowed_CheckedChanged, whose counter lets this first event pass silently.
                If line.StartsWith("WINDOWED") Then
                    If line.EndsWith("1") Then
                        SetWindowed(True)
                    Else
                        SetWindowed(False)
                    End If
                End If
                If line.StartsWith("USE_DEFAULT_IME") Then
                    If line.EndsWith("1") Then
                        gameime.Checked = True
                    Else
                        externalime.Checked = True
                    End If
                End If
                If line.StartsWith("SOFTWARE_TILING") Then
                    Dim chars As Char() = line.ToCharArray
                    ' The digit becomes the tnl index, the same index Button1_Click writes back as
                    ' SOFTWARE_TILING.
                    tnl.SelectedIndex = chars.Last.ToString
                End If
                If line.StartsWith("SHADOW_LEVEL") Then
                    Dim chars As Char() = line.ToCharArray
                    shadow.SelectedIndex = chars.Last.ToString
                End If
                ' Each on/off key from here on follows one pattern: a line ending in "1" checks
                ' the first-named button, anything else checks its partner. Button1_Click writes 1
                ' exactly when that first button is checked.
                If line.StartsWith("NIGHT") Then
                    If line.EndsWith("1") Then
                        gecemodua.Checked = True
                    Else
                        gecemoduk.Checked = True
                    End If
                End If
                If line.StartsWith("PREMIUM") Then
                    If line.EndsWith("1") Then
                        RadioButton26.Checked = True
                    Else
                        RadioButton25.Checked = True
                    End If
                End If
                If line.StartsWith("NOTIFY") Then
                    If line.EndsWith("1") Then
                        RadioButton28.Checked = True
                    Else
                        RadioButton27.Checked = True
                    End If
                End If
                If line.StartsWith("SNOW") Then
                    If line.EndsWith("1") Then
                        karyagisia.Checked = True
                    Else
                        karyagisik.Checked = True
                    End If
                End If
                If line.StartsWith("OUTLINE") Then
                    If line.EndsWith("1") Then
                        RadioButton18.Checked = True
                    Else
                        RadioButton17.Checked = True
                    End If
                End If
                If line.StartsWith("PICKUP") Then
                    If line.EndsWith("1") Then
                        pickupa.Checked = True
                    Else
                        pickupk.Checked = True
                    End If
                End If
                If line.StartsWith("SKILL_EFFECT") Then
                    If line.EndsWith("1") Then
                        RadioButton4.Checked = True
                    Else
                        RadioButton3.Checked = True
                    End If
                End If
                If line.StartsWith("BUFF_EFFECT") Then
                    If line.EndsWith("1") Then
                        RadioButton6.Checked = True
                    Else
                        RadioButton5.Checked = True
                    End If
                End If
                If line.StartsWith("STAR_EFFECT") Then
                    If line.EndsWith("1") Then
                        RadioButton8.Checked = True
                    Else
                        RadioButton7.Checked = True
                    End If
                End If
                If line.StartsWith("COSTUM_EFFECT") Then
                    If line.EndsWith("1") Then
                        RadioButton10.Checked = True
                    Else
                        RadioButton9.Checked = True
                    End If
                End If
                If line.StartsWith("ARMOR_EFFECT") Then
                    If line.EndsWith("1") Then
                        RadioButton12.Checked = True
                    Else
                        RadioButton11.Checked = True
                    End If
                End If
                If line.StartsWith("SWORD_EFFECT") Then
                    If line.EndsWith("1") Then
                        RadioButton14.Checked = True
                    Else
                        RadioButton13.Checked = True
                    End If
                End If
                If line.StartsWith("ATACK_EFFECT") Then
                    If line.EndsWith("1") Then
                        RadioButton16.Checked = True
                    Else
                        RadioButton15.Checked = True
                    End If
                End If
                If line.StartsWith("ALL_EFFECT") Then
                    If line.EndsWith("1") Then
                        RadioButton20.Checked = True
                    Else
                        RadioButton19.Checked = True
                    End If
                End If
                If line.StartsWith("FLAG_EFFECT") Then
                    If line.EndsWith("1") Then
                        RadioButton22.Checked = True
                    Else
                        RadioButton21.Checked = True
                    End If
                End If
                If line.StartsWith("HELMET_EFFECT") Then
                    If line.EndsWith("1") Then
                        RadioButton24.Checked = True
                    Else
                        RadioButton23.Checked = True
                    End If
                End If
                ' The cursor setting is a single checkbox, so any ending other than "1" clears it.
                If line.StartsWith("SOFTWARE_CURSOR") Then
                    If line.EndsWith("1") Then
                        imlecaktif.Checked = True
                    Else
                        imlecaktif.Checked = False
                    End If
                End If
                If line.StartsWith("COLORED_DAMAGE") Then
                    If line.EndsWith("1") Then
                        renkliHasara.Checked = True
                    Else
                        renkliHasark.Checked = True
                    End If
                End If
            Next
        Else

            ' No file: fixed defaults. Selecting the "1024x768 32bpp" item also fills fpslimit
            ' through the selection event. If no item contains that text, fpslimit is not filled
            ' here.
            For i As Integer = 0 To Me.resolution.Items.Count - 1
                If resolution.Items(i).Contains("1024x768 32bpp") Then
                    resolution.SelectedIndex = i
                End If
            Next
            For i As Integer = 0 To gamma.Items.Count - 1
                If gamma.Items(i).Contains("3") Then
                    gamma.SelectedIndex = i
                End If
            Next

            SetWindowed(False)

            gameime.Checked = True

            music.Value = 5
            sfx.Value = 5
            ' Index 0 for tnl and 3 for shadow are written back as SOFTWARE_TILING 0 and
            ' SHADOW_LEVEL 3.
            tnl.SelectedIndex = 0
            shadow.SelectedIndex = 3

            gecemoduk.Checked = True
            karyagisik.Checked = True
            pickupk.Checked = True

            ' These are the buttons the reader maps to 1, so every listed effect starts enabled.
            ' PREMIUM, NOTIFY and OUTLINE are not set in this branch.
            RadioButton4.Checked = True
            RadioButton6.Checked = True
            RadioButton8.Checked = True
            RadioButton10.Checked = True
            RadioButton12.Checked = True
            RadioButton14.Checked = True
            RadioButton16.Checked = True
            RadioButton20.Checked = True
            RadioButton22.Checked = True
            RadioButton24.Checked = True
            imlecaktif.Checked = False
        End If

        ' Selects the first FPS item if the list has items but nothing is selected, e.g. when
        ' FPS_LIMIT is absent or no item matched.
        If fpslimit.SelectedIndex < 0 AndAlso fpslimit.Items.Count > 0 Then
            fpslimit.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the FPS list for the selected resolution and tries to keep the current choice. For
    ''' "1024x768 32bpp", splitting on "x" gives "1024" and "768 32bpp"; splitting that on a space
    ''' gives 768 and "32bpp", and splitting on "b" gives 32. An item not in this shape throws, and
    ''' the method then leaves the list untouched.
    ''' </summary>
    Private Sub FillFpsLimits()
        If resolution.SelectedItem Is Nothing Then
            Exit Sub
        End If

        ' Captured before Clear, which drops the selection.
        Dim savedFps As String = ""
        If fpslimit.SelectedItem IsNot Nothing Then
            savedFps = fpslimit.SelectedItem.ToString()
        End If

        Dim resoText As String = resolution.SelectedItem.ToString()
        Dim w As Integer, h As Integer, bpp As Integer
        Try
            w = CInt(resoText.Split("x"c)(0))
            h = CInt(resoText.Split("x"c)(1).Split(" "c)(0))
            bpp = CInt(resoText.Split("x"c)(1).Split(" "c)(1).Split("b"c)(0))
        Catch
            Exit Sub
        End Try

        Dim objDisplay As New ClassDisplay(Screen.PrimaryScreen.DeviceName)
        ' The list comes from GetFrequencies for exactly this width, height and depth; each value
        ' becomes one text item.
        Dim freqs As List(Of Integer) = objDisplay.GetFrequencies(w, h, bpp)

        fpslimit.Items.Clear()
        For Each freq In freqs
            fpslimit.Items.Add(freq.ToString())
        Next

        ' An empty list still ends up with one choice, "60".
        If fpslimit.Items.Count = 0 Then
            fpslimit.Items.Add("60")
        End If

        ' Falls back from the previous value to "60" and then to the first item. The list is
        ' non-empty by now, so a selection is always made.
        Dim foundIdx As Integer = fpslimit.Items.IndexOf(savedFps)
        If foundIdx < 0 Then
            foundIdx = fpslimit.Items.IndexOf("60")
        End If
        If foundIdx < 0 Then
            foundIdx = 0
        End If
        fpslimit.SelectedIndex = foundIdx
    End Sub

    Private Sub resolution_SelectedIndexChanged(sender As Object, e As EventArgs) Handles resolution.SelectedIndexChanged
        FillFpsLimits()
    End Sub

    ''' <summary>
    ''' Sets both buttons explicitly in each branch, so after the call exactly one of them is
    ''' checked.
    ''' </summary>
    Sub SetWindowed(yes As Boolean)
        If yes Then
            windowed.Checked = True
            fullscreen.Checked = False
        Else
            windowed.Checked = False
            fullscreen.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Each counter stays 0 until its control raises its first change event after Form1_Load resets
    ''' it. That event only sets it to 1, and only later events can show a warning.
    ''' </summary>
    Dim windowedChanges As Integer
    Dim externalimeChanges As Integer
    Dim tnlChanges As Integer


    ''' <summary>
    ''' Writes every key in a fixed order, one "KEY&lt;tabs&gt;value" line each, then exits. BPP
    ''' comes before FPS_LIMIT, which is the order Form1_Load needs.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The WIDTH, HEIGHT, BPP and GAMMA lines need a selection. Without one the file is left as
        ' it was, since opening the writer below empties it.
        If resolution.SelectedItem Is Nothing OrElse gamma.SelectedItem Is Nothing Then
            MessageBox.Show("Lütfen çözünürlük ve gamma seçin.", "Uyarı")
            Exit Sub
        End If
        Dim yaz As New IO.StreamWriter("metin2.cfg")
        ' The resolution is in the parsed format, as every item is.
        yaz.WriteLine("WIDTH" & vbTab & vbTab & vbTab & vbTab & vbTab & resolution.SelectedItem.ToString.Split("x")(0))
        yaz.WriteLine("HEIGHT" & vbTab & vbTab & vbTab & vbTab & vbTab & resolution.SelectedItem.ToString.Split("x")(1).Split(" ")(0))
        yaz.WriteLine("BPP" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & resolution.SelectedItem.ToString.Split("x")(1).Split(" ")(1).Split("b")(0))
        ' FREQUENCY is always written as 0, and Form1_Load never reads it.
        yaz.WriteLine("FREQUENCY" & vbTab & vbTab & vbTab & vbTab & "0")
        If vsynca.Checked = True Then
            yaz.WriteLine("VSYNC" & vbTab & vbTab & vbTab & vbTab & vbTab & "1")
        Else
            yaz.WriteLine("VSYNC" & vbTab & vbTab & vbTab & vbTab & vbTab & "0")
        End If
        ' With no FPS selection, 60 is written, the same value FillFpsLimits falls back to.
        If fpslimit.SelectedItem Is Nothing Then
            yaz.WriteLine("FPS_LIMIT" & vbTab & vbTab & vbTab & vbTab & "60")
        Else
            yaz.WriteLine("FPS_LIMIT" & vbTab & vbTab & vbTab & vbTab & fpslimit.SelectedItem.ToString())
        End If
        ' Indices are written here, and Form1_Load reads them back from the line's last character,
        ' so only single-digit indices come back unchanged.
        yaz.WriteLine("SOFTWARE_TILING" & vbTab & vbTab & vbTab & tnl.SelectedIndex)
        yaz.WriteLine("SHADOW_LEVEL" & vbTab & vbTab & vbTab & shadow.SelectedIndex)
        ' If the value prints without a decimal point, Form1_Load assigns it back directly instead
        ' of running the volume conversion.
        yaz.WriteLine("MUSIC_VOLUME" & vbTab & vbTab & vbTab & music.Value)
        yaz.WriteLine("VOICE_VOLUME" & vbTab & vbTab & vbTab & sfx.Value)
        ' The whole gamma item text is written, but Form1_Load uses only its last character.
        yaz.WriteLine("GAMMA" & vbTab & vbTab & vbTab & vbTab & vbTab & gamma.SelectedItem.ToString())
        If windowed.Checked = True Then
            yaz.WriteLine("WINDOWED" & vbTab & vbTab & vbTab & vbTab & "1")
        Else
            yaz.WriteLine("WINDOWED" & vbTab & vbTab & vbTab & vbTab & "0")
        End If

        If gameime.Checked = True Then
            yaz.WriteLine("USE_DEFAULT_IME" & vbTab & vbTab & vbTab & "1")
        Else
            yaz.WriteLine("USE_DEFAULT_IME" & vbTab & vbTab & vbTab & "0")
        End If

        If gecemodua.Checked = True Then
            yaz.WriteLine("NIGHT" & vbTab & vbTab & vbTab & "1")
        Else
            yaz.WriteLine("NIGHT" & vbTab & vbTab & vbTab & "0")
        End If
        If RadioButton26.Checked = True Then
            yaz.WriteLine("PREMIUM" & vbTab & vbTab & vbTab & "1")
        Else
            yaz.WriteLine("PREMIUM" & vbTab & vbTab & vbTab & "0")
        End If
        If RadioButton28.Checked = True Then
            yaz.WriteLine("NOTIFY" & vbTab & vbTab & vbTab & "1")
        Else
            yaz.WriteLine("NOTIFY" & vbTab & vbTab & vbTab & "0")
        End If
        If karyagisia.Checked = True Then
            yaz.WriteLine("SNOW" & vbTab & vbTab & vbTab & "1")
        Else
            yaz.WriteLine("SNOW" & vbTab & vbTab & vbTab & "0")
        End If
        If RadioButton18.Checked = True Then
            yaz.WriteLine("OUTLINE" & vbTab & vbTab & vbTab & "1")
        Else
            yaz.WriteLine("OUTLINE" & vbTab & vbTab & vbTab & "0")
        End If
        If pickupa.Checked = True Then
            yaz.WriteLine("PICKUP" & vbTab & vbTab & vbTab & "1")
        Else
            yaz.WriteLine("PICKUP" & vbTab & vbTab & vbTab & "0")
        End If
        If RadioButton4.Checked = True Then
            yaz.WriteLine("SKILL_EFFECT" & vbTab & vbTab & vbTab & "1")
        Else
            yaz.WriteLine("SKILL_EFFECT" & vbTab & vbTab & vbTab & "0")
        End If
        If RadioButton6.Checked = True Then
            yaz.WriteLine("BUFF_EFFECT" & vbTab & vbTab & vbTab & "1")
        Else
            yaz.WriteLine("BUFF_EFFECT" & vbTab & vbTab & vbTab & "0")
        End If
        If RadioButton8.Checked = True Then
            yaz.WriteLine("STAR_EFFECT" & vbTab & vbTab & vbTab & "1")
        Else
            yaz.WriteLine("STAR_EFFECT" & vbTab & vbTab & vbTab & "0")
        End If
        If RadioButton10.Checked = True Then
            yaz.WriteLine("COSTUM_EFFECT" & vbTab & vbTab & vbTab & "1")
        Else
            yaz.WriteLine("COSTUM_EFFECT" & vbTab & vbTab & vbTab & "0")
        End If
        If RadioButton12.Checked = True Then
            yaz.WriteLine("ARMOR_EFFECT" & vbTab & vbTab & vbTab & "1")
        Else
            yaz.WriteLine("ARMOR_EFFECT" & vbTab & vbTab & vbTab & "0")
        End If
        If RadioButton14.Checked = True Then
            yaz.WriteLine("SWORD_EFFECT" & vbTab & vbTab & vbTab & "1")
        Else
            yaz.WriteLine("SWORD_EFFECT" & vbTab & vbTab & vbTab & "0")
        End If
        If RadioButton16.Checked = True Then
            yaz.WriteLine("ATACK_EFFECT" & vbTab & vbTab & vbTab & "1")
        Else
            yaz.WriteLine("ATACK_EFFECT" & vbTab & vbTab & vbTab & "0")
        End If
        If RadioButton20.Checked = True Then
            yaz.WriteLine("ALL_EFFECT" & vbTab & vbTab & vbTab & "1")
        Else
            yaz.WriteLine("ALL_EFFECT" & vbTab & vbTab & vbTab & "0")
        End If
        If RadioButton22.Checked = True Then
            yaz.WriteLine("FLAG_EFFECT" & vbTab & vbTab & vbTab & "1")
        Else
            yaz.WriteLine("FLAG_EFFECT" & vbTab & vbTab & vbTab & "0")
        End If
        If RadioButton24.Checked = True Then
            yaz.WriteLine("HELMET_EFFECT" & vbTab & vbTab & vbTab & "1")
        Else
            yaz.WriteLine("HELMET_EFFECT" & vbTab & vbTab & vbTab & "0")
        End If
        If imlecaktif.Checked = True Then
            yaz.WriteLine("SOFTWARE_CURSOR" & vbTab & vbTab & vbTab & "1")
        Else
            yaz.WriteLine("SOFTWARE_CURSOR" & vbTab & vbTab & vbTab & "0")
        End If
        If renkliHasara.Checked = True Then
            yaz.WriteLine("COLORED_DAMAGE" & vbTab & vbTab & vbTab & "1")
        Else
            yaz.WriteLine("COLORED_DAMAGE" & vbTab & vbTab & vbTab & "0")
        End If
        ' Close flushes the buffered lines to disk before the application exits.
        yaz.Close()
        Application.Exit()

    End Sub

    ''' <summary>
    ''' Warns when windowed mode is turned on. The first event after loading only sets the counter,
    ''' so a value applied from the file or the defaults stays silent.
    ''' </summary>
    Private Sub Windowed_CheckedChanged(sender As Object, e As EventArgs) Handles windowed.CheckedChanged
        If (windowedChanges = 0) Then
            windowedChanges = 1
        Else
            If windowed.Checked = True Then
                MessageBox.Show("Bu ayar oyunu yavaşlatabilir.", "Uyarı")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same scheme as Windowed_CheckedChanged: the first event only sets the counter, and later
    ''' ones warn when the external IME option becomes checked.
    ''' </summary>
    Private Sub Externalime_CheckedChanged(sender As Object, e As EventArgs) Handles externalime.CheckedChanged
        If (externalimeChanges = 0) Then
            externalimeChanges = 1
        Else
            If externalime.Checked = True Then
                MessageBox.Show("Bu ayar oyunu yavaşlatabilir.", "Uyarı")
            End If
        End If
    End Sub

    ''' <summary>
    ''' After the first change, which only sets the counter, the new item's text picks the warning:
    ''' "CPU" and "GPU" each show their own message, and other texts show none.
    ''' </summary>
    Private Sub Tnl_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tnl.SelectedIndexChanged
        If (tnlChanges = 0) Then
            tnlChanges = 1
        Else
            If (tnl.SelectedItem.ToString = "CPU") Then
                MessageBox.Show("CPU modu düşük sistem gereksiniminde hızlanır" & vbCrLf & "Hata oluşursa lütfen GPU moduna ayarlayın.", "Uyarı")
            End If
            If (tnl.SelectedItem.ToString = "GPU") Then
                MessageBox.Show("GPU modu düşük sistem gereksiniminde yavaşlar." & vbCrLf & "Hata oluşursa lütfen CPU moduna ayarlayın.", "Uyarı")
            End If
        End If
    End Sub
End Class
