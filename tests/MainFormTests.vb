Imports System.IO
Imports App.Hashing

''' <summary>
''' Each test gets a new form and its own temporary folder, and Dispose removes both.
''' </summary>
Public Class MainFormTests
    Implements IDisposable

    Private ReadOnly _form As MainForm
    Private ReadOnly _folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' The title that every dialog in these tests should carry is the lookup's text for 2361
    ''' followed by "AppHashing". Answer gives it back before the "|".
    ''' </summary>
    Private ReadOnly _title As String = MainForm._resourceLookup(2361) & "AppHashing"

    Public Sub New()
        ' The Windows Forms context has to be in place before the form exists. Then the form's
        ' BackgroundWorker completions return to this thread and run during the DoEvents loop in
        ' WaitFor.
        UseFormsContext()
        Directory.CreateDirectory(_folder)
        _form = New MainForm()
        ' The form is shown so that Visible on its child controls reports their real state. An
        ' unshown form reports them as hidden.
        _form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _form.Dispose()
        Directory.Delete(_folder, True)
    End Sub

    Private Function NewFile(ByVal name As String, ByVal text As String) As String
        Dim file As String = Path.Combine(_folder, name)
        System.IO.File.WriteAllText(file, text)
        Return file
    End Function

    <Fact>
    Public Sub ProgramStartsAndShowsMainForm()
        Using program As Process = Process.Start("mono", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AppHashing.exe"))
            ' WaitForExit returns False only if the program is still running after five seconds,
            ' so a start that closes or crashes at once fails here.
            Assert.False(program.WaitForExit(5000))
            program.Kill()
        End Using
        For Each shown As Control In New Control() {_form.GroupBox1, _form.Button2, _form.TextBox1, _form.Panel1, _form.TextBox8, _form.ProgressBar6, _form.Label2, _form.TextBox7, _form.Button9, _form.Button14, _form.ButtonAbout, _form.ButtonUpdate, _form.Button16, _form.Button17}
            Assert.True(shown.Visible)
        Next
        Assert.NotNull(_form.Button9.Image)
        Assert.False(_form.Circle1.Visible)
    End Sub

    <Fact>
    Public Sub ModeButtonsSwitchTheVerifyBox()
        ' Button3 switches TextBox7 to file mode, which makes it read-only, lets it take drops and
        ' gives Button9 the select-file tip. Button7 switches back to text mode.
        _form.Button3.PerformClick()
        Assert.True(_form.TextBox7.ReadOnly)
        Assert.True(_form.TextBox7.AllowDrop)
        Assert.Equal(UiResources.SelectFile, _form.ToolTip1.GetToolTip(_form.Button9))
        _form.Button7.PerformClick()
        Assert.False(_form.TextBox7.ReadOnly)
        Assert.Equal(UiResources.PasteClipboard, _form.ToolTip1.GetToolTip(_form.Button9))
    End Sub

    <Fact>
    Public Sub Button9PastesInTextModeAndPicksAFileInFileMode()
        Clipboard.SetText("F7C3BC1D")
        _form.Button9.PerformClick()
        Assert.Equal("F7C3BC1D", _form.TextBox7.Text)
        _form.Button3.PerformClick()
        _form.OpenFileDialog2.FileName = NewFile("picked.txt", "x")
        ' The file name is preset before the dialog opens, so when Answer accepts the dialog, that
        ' path comes back as the pick.
        Answer(AddressOf _form.Button9.PerformClick)
        Assert.Equal(_form.OpenFileDialog2.FileName, _form.TextBox7.Text)
    End Sub

    <Fact>
    Public Sub Button14ComparesTheTextCaseSensitively()
        _form.TextBox4.Text = "AB12"
        _form.TextBox7.Text = "AB12"
        ' Case counts: "ab12" fails against "AB12", and an empty box also fails.
        Assert.Equal(_title & "|" & UiResources.HashDoesMatch, Answer(AddressOf _form.Button14.PerformClick))
        For Each other As String In New String() {"ab12", ""}
            _form.TextBox7.Text = other
            Assert.Equal(_title & "|" & UiResources.HashDoesNotMatch, Answer(AddressOf _form.Button14.PerformClick))
        Next
    End Sub

    <Fact>
    Public Sub Button8TogglesTheSize()
        ' ToggleSize moves the height by the same amount each time and only flips the sign. A
        ' shrink followed by a grow therefore gives back exactly the starting height.
        Dim full As Integer = _form.ClientSize.Height
        _form.Button8.PerformClick()
        Assert.True(_form.ClientSize.Height < _form.GroupBox3.Bottom)
        _form.Button8.PerformClick()
        Assert.Equal(full, _form.ClientSize.Height)
    End Sub

    <Fact>
    Public Sub Label2OpensTheEscapedSha512BehindItsPrefix()
        ' The stand-in prefix is "2468", so the system is handed a program name on the PATH.
        Dim opened As String = Path.Combine(_folder, "opened")
        ' The script is named with the prefix and then TextBox6's text, escaped so that the space
        ' becomes %20. When it runs, it creates the marker file.
        Dim program As String = NewFile("2468AB%20CD", "#!/bin/sh" & vbLf & "touch " & opened & vbLf)
        Process.Start("chmod", "+x " & program).WaitForExit()
        ' Putting the folder first on PATH makes the opened name resolve to this script.
        Environment.SetEnvironmentVariable("PATH", _folder & ":" & Environment.GetEnvironmentVariable("PATH"))
        _form.TextBox6.Text = "AB CD"
        ' Label has no PerformClick, so the protected OnClick is called by reflection.
        _form.Label2.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(_form.Label2, {EventArgs.Empty})
        ' The script runs in another process, so the test polls for its marker file instead of
        ' checking at once.
        WaitFor(Function() System.IO.File.Exists(opened))
        Assert.True(System.IO.File.Exists(opened))
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramInItsTitle()
        Assert.Equal(_title & "|" & UiResources.AboutInformation, Answer(AddressOf _form.ButtonAbout.PerformClick))
    End Sub

    <Fact>
    Public Sub UpdateCheckWithoutTheServerOrAVersionSaysItIsUnavailable()
        ' No update server is reachable with the lookup as given, so the first check reports that
        ' the server is unavailable.
        Assert.Equal(_title & "|" & UiResources.UpdateServerUnavailableString, Answer(AddressOf _form.ButtonUpdate.PerformClick))
        ' A page on this machine that reports the update link and gives no version.
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        ' Binding to port 0 lets the system pick a free port, which is then released for the
        ' HttpListener to use.
        probe.Start()
        Dim address As String = "http://127.0.0.1:" & CType(probe.LocalEndpoint, Net.IPEndPoint).Port & "/"
        probe.Stop()
        Using server As New Net.HttpListener()
            server.Prefixes.Add(address)
            server.Start()
            ' The listener answers one request with a short body whose digits sit in angle
            ' brackets.
            server.BeginGetContext(Sub(request)
                                       Dim response As Net.HttpListenerResponse = server.EndGetContext(request).Response
                                       response.Close(Text.Encoding.UTF8.GetBytes("<2409>"), False)
                                   End Sub, Nothing)
            Dim given As Callbacks.IndexToText = MainForm._resourceLookup
            ' Index 2544 now points at the local page, and index 2621 is a pattern that captures
            ' those digits. Every other index keeps its text, so the check reaches the page yet
            ' still reports that the server is unavailable.
            MainForm._resourceLookup = Function(index) If(index = 2544, address & "?", If(index = 2621, "<(\d+)>", given(index)))
            Try
                Assert.Equal(_title & "|" & UiResources.UpdateServerUnavailableString, Answer(AddressOf _form.ButtonUpdate.PerformClick))
            Finally
                ' _resourceLookup is shared, so it is restored even if the assertion fails, or
                ' later tests would read the changed lookup.
                MainForm._resourceLookup = given
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SwapButtonsSwapUpdateAndAboutWithTheirPictures()
        ' Button12 is pressed first, and then either Button10 or Button11 must leave
        ' PictureBoxUpdate in place of ButtonUpdate. Button13 brings the button back.
        For Each hide As Button In New Button() {_form.Button10, _form.Button11}
            _form.Button12.PerformClick()
            hide.PerformClick()
            Assert.True(_form.PictureBoxUpdate.Visible And Not _form.ButtonUpdate.Visible)
        Next
        _form.Button13.PerformClick()
        Assert.True(_form.ButtonUpdate.Visible And Not _form.PictureBoxUpdate.Visible)
        ' The same check for About: Button1 is pressed first, then Button16 or Button17 must show
        ' the picture, and Button15 restores the button.
        For Each hide As Button In New Button() {_form.Button16, _form.Button17}
            _form.Button1.PerformClick()
            hide.PerformClick()
            Assert.True(_form.PictureBoxAbout.Visible And Not _form.ButtonAbout.Visible)
        Next
        _form.Button15.PerformClick()
        Assert.True(_form.ButtonAbout.Visible And Not _form.PictureBoxAbout.Visible)
    End Sub

    <Fact>
    Public Sub HashAFileGivesTheSixDigests()
        ' All six rows are checked, so a worker runs for every algorithm.
        For Each row As CheckBox In New CheckBox() {_form.CheckBox1, _form.CheckBox2, _form.CheckBox3, _form.CheckBox4, _form.CheckBox5, _form.CheckBox6}
            row.Checked = True
        Next
        _form.OpenFileDialog1.FileName = NewFile("known.txt", "123456789")
        Answer(AddressOf _form.Button2.PerformClick)
        Assert.Equal(_form.OpenFileDialog1.FileName, _form.TextBox1.Text)
        ' The six digests arrive from background workers in any order, so the test waits until
        ' every box has text.
        WaitFor(Function() _form.TextBox6.Text <> "" AndAlso _form.TextBox8.Text <> "" AndAlso _form.TextBox2.Text <> "")
        WaitFor(Function() _form.TextBox3.Text <> "" AndAlso _form.TextBox4.Text <> "" AndAlso _form.TextBox5.Text <> "")
        ' These are the digests of the nine characters "123456789"; the CRC32 one, CBF43926, is
        ' the standard check value.
        Assert.Equal("25F9E794323B453885F5181F1B624D0B", _form.TextBox2.Text)
        Assert.Equal("F7C3BC1D808E04732ADF679965CCC34CA7AE3441", _form.TextBox3.Text)
        Assert.Equal("15E2B0D3C33891EBB0F1EF609EC419420C20E320CE94C65FBC8C3312448EB225", _form.TextBox4.Text)
        Assert.Equal("EB455D56D2C1A69DE64E832011F3393D45F3FA31D6842F21AF92D2FE469C499DA5E3179847334A18479C8D1DEDEA1BE3", _form.TextBox5.Text)
        Assert.Equal("D9E6762DD1C8EAF6D61B3C6192FC408D4D6D5F1176D0C29169BC24E71C3F274AD27FCD5811B313D681F7E55EC02D73D499C95455B6B5BB503ACF574FBA8FFE85", _form.TextBox6.Text)
        Assert.Equal("CBF43926", _form.TextBox8.Text)
        ' For this 9-byte file, the first read reaches position 9, and 9 * 100 \ 9 gives 100. The
        ' final empty read reports 100 again, so every bar ends full.
        For Each bar As ProgressBar In New ProgressBar() {_form.ProgressBar1, _form.ProgressBar2, _form.ProgressBar3, _form.ProgressBar4, _form.ProgressBar5, _form.ProgressBar6}
            Assert.Equal(100, bar.Value)
        Next
    End Sub

    <Fact>
    Public Sub AFileThatCannotBeReadShowsItsErrorInTheRow()
        ' Setting _selectedFile directly and starting the CRC32 worker skips the dialog. Opening
        ' the missing file throws, and its message, which names the file, ends up in TextBox8.
        _form._selectedFile = Path.Combine(_folder, "missing.txt")
        _form.BackgroundWorkerCRC32.RunWorkerAsync("CRC32")
        WaitFor(Function() _form.TextBox8.Text <> "")
        Assert.Contains("missing.txt", _form.TextBox8.Text)
    End Sub

    ''' <summary>
    ''' The result message box opens only after the background hashing. WaitFor keeps pumping
    ''' messages inside Answer, so Answer's timer can still catch that dialog. Button9 showing again
    ''' marks the end of the verify.
    ''' </summary>
    Private Function VerifyAndAnswer() As String
        Return Answer(Sub()
                          _form.Button14.PerformClick()
                          WaitFor(Function() _form.Button9.Visible)
                      End Sub)
    End Function

    <Fact>
    Public Sub VerifyAFileSaysWhetherItMatches()
        ' The MD5 of "123456789" sits in TextBox2, and a second file is checked against it. One
        ' changed digit in the second case must report no match.
        _form.RadioButton2.Checked = True
        _form.CheckBox1.Checked = True
        _form.TextBox2.Text = "25F9E794323B453885F5181F1B624D0B"
        For Each check As String() In {New String() {"123456789", UiResources.HashDoesMatch}, New String() {"123456780", UiResources.HashDoesNotMatch}}
            _form.TextBox7.Text = NewFile("second.txt", check(0))
            Assert.Equal(_title & "|" & check(1), VerifyAndAnswer())
            ' The spinner is hidden again once a verify finishes.
            Assert.False(_form.Circle1.Visible)
        Next
        ' A missing second file ends in a dialog whose text names the file.
        _form.TextBox7.Text = Path.Combine(_folder, "missing.txt")
        Assert.Contains("missing.txt", VerifyAndAnswer())
    End Sub

    <Fact>
    Public Sub DropAFileOnTextBox7InFileMode()
        _form.Button3.PerformClick()
        Dim file As String = NewFile("dropped.txt", "x")
        ' The drop carries one path as FileDrop data and allows Copy; its effect starts as None.
        Dim drop As New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {file}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None)
        ' DragEnter must set the effect to Copy, and DragDrop must then put the dropped path into
        ' TextBox7.
        For Each raise As String In New String() {"OnDragEnter", "OnDragDrop"}
            GetType(Control).GetMethod(raise, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(_form.TextBox7, {drop})
        Next
        Assert.Equal(DragDropEffects.Copy, drop.Effect)
        Assert.Equal(file, _form.TextBox7.Text)
    End Sub
End Class
