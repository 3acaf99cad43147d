' Computes file digests on background workers, checks a given hash against them, and checks for
' and downloads updates. Button2 records the chosen file and a copy of each algorithm checkbox,
' then starts one BackgroundWorker per checked algorithm, passing the algorithm name as its
' argument. One shared set of DoWork, ProgressChanged and RunWorkerCompleted handlers serves all
' six workers, and HashRow maps each worker back to its progress bar and text box. Button14 either
' compares TextBox7 with the rows already shown, or stores its inputs in fields and hands them to
' BackgroundWorkerVerify to rehash a file. ButtonUpdate parses a downloaded page into AppSettings,
' compares versions, and may start BackgroundWorkerUpdate.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Globalization
Imports System.Windows.Forms
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Net
Imports System.ComponentModel
Imports Circle
Imports Callbacks
Imports Utilities
Imports Initialization

Partial Class MainForm
#Region "Global Variables"
    ''' <summary>
    ''' One HashEngine serves every hash worker and the verify worker, so ComputeHash is called from
    ''' their background threads, possibly several at once.
    ''' </summary>
    Dim Hasher As New HashEngine(AppSettings.InstallLocation)
    ''' <summary>
    ''' Written on the UI thread in Button2_Click just before the workers start, and read by each
    ''' worker's DoWork when it begins.
    ''' </summary>
    Friend _selectedFile As String
    Dim md5countupper As String
    Dim sha1countupper As String
    Dim sha256countupper As String
    Dim sha384countupper As String
    Dim sha512countupper As String
    Dim crc32countupper As String

    ''' <summary>
    ''' Copies of CheckBox1 to CheckBox6 taken when a file is chosen, so later changes to the boxes
    ''' don't alter the selection for that file.
    ''' </summary>
    Friend _md5Checked As Boolean = False
    Friend _sha1Checked As Boolean = False
    Friend _sha256Checked As Boolean = False
    Friend _sha384Checked As Boolean = False
    Friend _sha512Checked As Boolean = False
    Friend _crc32Checked As Boolean = False

    ''' <summary>
    ''' Starts True, so Button9 pastes until Button3 switches to file mode.
    ''' </summary>
    Dim pasteFromClipboard As Boolean = True

    ''' <summary>
    ''' These three fields carry Button14_Click's choice to BackgroundWorkerVerify_DoWork, which
    ''' cannot read the controls from its worker thread.
    ''' </summary>
    Private VerifyHash As String
    Private ChecksumString As String
    Private FileLocation As String

    Private CheckExpandableCheckBox As Boolean = False

    ''' <summary>
    ''' Shared, so one table serves every MainForm; handlers read it by integer index for captions,
    ''' patterns and fallback text.
    ''' </summary>
    Friend Shared _resourceLookup As IndexToText

#End Region

    ''' <summary>
    ''' Runs once for the type, before the first instance constructor, so
    ''' DesignerInitializer.Initialize always precedes InitializeComponent.
    ''' </summary>
    Shared Sub New()
        DesignerInitializer.Initialize(GetType(MainForm))
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Input Mode"
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' TextBox6 is the SHA512 row (see HashRow), and EscapeDataString percent-encodes its text
        ' before it is appended to the prefix, so a space in an error message shown there becomes
        ' %20.
        Process.Start(_resourceLookup(2468) & Uri.EscapeDataString(TextBox6.Text))
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button7.Click
        ' With pasteFromClipboard True, Button9 pastes from the clipboard. With it False, Button9
        ' opens a file dialog instead.
        pasteFromClipboard = True
        ' Both mode buttons reset TextBox7 to entry 387, the same text the update checker uses as
        ' its fallback, so input from the other mode is cleared.
        TextBox7.Text = _resourceLookup(387)
        TextBox7.ReadOnly = False
        TextBox7.AllowDrop = False
        Button9.Image = UiResources.PasteHS
        ToolTip1.SetToolTip(Button9, UiResources.PasteClipboard)
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        pasteFromClipboard = False
        TextBox7.Text = _resourceLookup(387)
        ' In file mode the box is read-only and accepts drops, so a path arrives only from the
        ' dialog or a drag (see TextBox7_DragDrop).
        TextBox7.ReadOnly = True
        TextBox7.AllowDrop = True
        Button9.Image = UiResources.folder16
        ToolTip1.SetToolTip(Button9, UiResources.SelectFile)
    End Sub
#End Region

#Region "File Selector"
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        FormHelper.ToggleSize(Me)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If pasteFromClipboard = True Then
            ' Clipboard.GetText returns an empty string when the clipboard holds no text, which
            ' clears TextBox7.
            TextBox7.Text = Clipboard.GetText()
        Else
            ' Only OK changes TextBox7; a cancelled dialog keeps the previous text.
            If OpenFileDialog2.ShowDialog = _
        DialogResult.OK Then
                TextBox7.Text = OpenFileDialog2.FileName
            End If
        End If
    End Sub
#End Region

#Region "Verify Box"
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' Text mode compares against the results already shown and hashes nothing; RadioButton2
        ' recomputes a hash of the file named in TextBox7 instead.
        If RadioButton1.Checked = True Then
            ' This compare is case-sensitive, so a typed hash matches only when its letter case
            ' equals the shown result. Because Or is used, all six boxes are compared every time.
            ' An empty TextBox7 never matches, though empty boxes of rows not hashed equal it.
            If TextBox7.Text <> "" AndAlso (String.Compare(TextBox8.Text, TextBox7.Text, False) = 0 Or _
            String.Compare(TextBox2.Text, TextBox7.Text, False) = 0 Or _
            String.Compare(TextBox3.Text, TextBox7.Text, False) = 0 Or _
            String.Compare(TextBox4.Text, TextBox7.Text, False) = 0 Or _
            String.Compare(TextBox5.Text, TextBox7.Text, False) = 0 Or _
            String.Compare(TextBox6.Text, TextBox7.Text, False) = 0) Then
                System.Windows.Forms.MessageBox.Show(UiResources.HashDoesMatch, _resourceLookup(2361) & Application.ProductName, _
                System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
            Else
                System.Windows.Forms.MessageBox.Show(UiResources.HashDoesNotMatch, _resourceLookup(2361) & Application.ProductName, _
                System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
            End If
        End If
        ' In file mode one row is checked, the first ticked box in the order CRC32 (CheckBox6),
        ' MD5, SHA1, SHA256, SHA384, SHA512; with MD5 and SHA256 both ticked, only MD5 is
        ' verified. The expected value is the text that row currently shows.
        If RadioButton2.Checked = True Then
            If CheckBox6.Checked = True Then
                ' Each branch sets all three fields before the worker starts, because DoWork reads
                ' them from its thread.
                ChecksumString = _resourceLookup(2400)
                VerifyHash = TextBox8.Text
                FileLocation = TextBox7.Text
                ' RunWorkerAsync throws InvalidOperationException on a busy worker, so a second
                ' click during a verification starts nothing new.
                If BackgroundWorkerVerify.IsBusy <> True Then
                    Button9.Visible = False
                    ' Button9 stays hidden and Circle1 shown until
                    ' BackgroundWorkerVerify_RunWorkerCompleted restores them.
                    Circle1.Show()
                    BackgroundWorkerVerify.RunWorkerAsync()
                    FormHelper.EnableAbout(Me)
                End If
            ElseIf CheckBox1.Checked = True Then
                ChecksumString = _resourceLookup(2418)
                VerifyHash = TextBox2.Text
                FileLocation = TextBox7.Text
                If BackgroundWorkerVerify.IsBusy <> True Then
                    Button9.Visible = False
                    Circle1.Show()
                    BackgroundWorkerVerify.RunWorkerAsync()
                    FormHelper.EnableAbout(Me)
                End If
            ElseIf CheckBox2.Checked = True Then
                ChecksumString = _resourceLookup(2423)
                VerifyHash = TextBox3.Text
                FileLocation = TextBox7.Text
                If BackgroundWorkerVerify.IsBusy <> True Then
                    Button9.Visible = False
                    Circle1.Show()
                    BackgroundWorkerVerify.RunWorkerAsync()
                    FormHelper.EnableAbout(Me)
                End If
            ElseIf CheckBox3.Checked = True Then
                ChecksumString = _resourceLookup(2432)
                VerifyHash = TextBox4.Text
                FileLocation = TextBox7.Text
                If BackgroundWorkerVerify.IsBusy <> True Then
                    Button9.Visible = False
                    Circle1.Show()
                    BackgroundWorkerVerify.RunWorkerAsync()
                    FormHelper.EnableAbout(Me)
                End If
            ElseIf CheckBox4.Checked = True Then
                ChecksumString = _resourceLookup(2441)
                VerifyHash = TextBox5.Text
                FileLocation = TextBox7.Text
                If BackgroundWorkerVerify.IsBusy <> True Then
                    Button9.Visible = False
                    Circle1.Show()
                    BackgroundWorkerVerify.RunWorkerAsync()
                    FormHelper.EnableAbout(Me)
                End If
            ElseIf CheckBox5.Checked = True Then
                ChecksumString = _resourceLookup(2450)
                VerifyHash = TextBox6.Text
                FileLocation = TextBox7.Text
                If BackgroundWorkerVerify.IsBusy <> True Then
                    Button9.Visible = False
                    Circle1.Show()
                    BackgroundWorkerVerify.RunWorkerAsync()
                    FormHelper.EnableAbout(Me)
                End If
            End If
        End If
    End Sub
#End Region

#Region "Enable/Disable Controls"
    ''' <summary>
    ''' Button10 to Button13 switch PictureBoxUpdate and ButtonUpdate so one of the two is visible;
    ''' Button1 and Button15 to Button17 do the same for PictureBoxAbout and ButtonAbout.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        PictureBoxUpdate.Visible = False
        ButtonUpdate.Visible = True
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        PictureBoxUpdate.Visible = False
        ButtonUpdate.Visible = True
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        PictureBoxUpdate.Visible = True
        ButtonUpdate.Visible = False
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        PictureBoxUpdate.Visible = True
        ButtonUpdate.Visible = False
    End Sub

    Private Sub Button15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button15.Click
        PictureBoxAbout.Visible = False
        ButtonAbout.Visible = True
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        PictureBoxAbout.Visible = False
        ButtonAbout.Visible = True
    End Sub

    Private Sub Button16_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button16.Click
        PictureBoxAbout.Visible = True
        ButtonAbout.Visible = False
    End Sub

    Private Sub Button17_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button17.Click
        PictureBoxAbout.Visible = True
        ButtonAbout.Visible = False
    End Sub
#End Region

#Region "About"
    Private Sub ButtonAbout_Click(sender As Object, e As EventArgs) Handles ButtonAbout.Click
        Dim aboutstring As String
        aboutstring = UiResources.AboutInformation

        ' Replace swaps every occurrence of each placeholder entry; text lacking a placeholder
        ' passes through unchanged.
        aboutstring = aboutstring.Replace(_resourceLookup(2522), Application.ProductName)
        aboutstring = aboutstring.Replace(_resourceLookup(2531), Application.ProductVersion)

        MessageBox.Show(aboutstring, _resourceLookup(2361) & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
#End Region

#Region "Update Checker"
    Private Sub ButtonUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUpdate.Click
        ' Any failure in downloading or parsing lands in the Catch, leaves ThereIsAnUpdate False,
        ' and so shows the server-unavailable message below.
        Try
            Dim WebClientObject As New WebClient
            Dim WebContents As String
            Dim LinkMatch As Match
            Dim VerMatch As Match
            Dim DatMatch As Match
            Dim SpeMatch As Match
            Dim HashMatch As Match

            Using WebClientObject
                ' A Nothing proxy makes WebClient connect directly instead of through the system
                ' default proxy.
                WebClientObject.Proxy = Nothing
                WebClientObject.Encoding = Encoding.UTF8
                WebContents = WebClientObject.DownloadString(String.Concat(_resourceLookup(2544), FormHelper.BuildQuery(AppSettings.UpdateURL)))
            End Using

            ' Each value is read from capture group 1 of its pattern; a failed match leaves
            ' Success False and the field falls back to entry 387.
            LinkMatch = Regex.Match(WebContents, _resourceLookup(2621))
            VerMatch = Regex.Match(WebContents, _resourceLookup(2658))
            DatMatch = Regex.Match(WebContents, _resourceLookup(2691))
            ' The notes pattern is built by inserting UiResources.CultureInfo's text and entry
            ' 2749 into format entry 2728, so which notes match depends on that culture value.
            SpeMatch = Regex.Match(WebContents, String.Format(_resourceLookup(2728), UiResources.CultureInfo, _resourceLookup(2749)))
            HashMatch = Regex.Match(WebContents, _resourceLookup(2770))

            If LinkMatch.Success = True Then
                ' The first captured value must equal entry 2409 exactly, case-sensitive, after
                ' CleanText; otherwise no other field is read and no update is reported.
                If String.Compare(FormHelper.CleanText(LinkMatch.Groups(1).Value), _resourceLookup(2409), False) = 0 Then
                    If VerMatch.Success = True Then
                        AppSettings.UpdateVersion = FormHelper.CleanText(VerMatch.Groups(1).Value)
                    Else
                        AppSettings.UpdateVersion = _resourceLookup(387)
                    End If

                    If DatMatch.Success = True Then
                        AppSettings.UpdateDateCreate = FormHelper.CleanText(DatMatch.Groups(1).Value)
                    Else
                        AppSettings.UpdateDateCreate = _resourceLookup(387)
                    End If

                    If SpeMatch.Success = True Then
                        AppSettings.UpdateNotes = FormHelper.CleanText(SpeMatch.Groups(1).Value)
                    Else
                        AppSettings.UpdateNotes = _resourceLookup(387)
                    End If

                    If HashMatch.Success = True Then
                        ' A hash equal to entry 2815 is stored as the fallback text; any other
                        ' value is wrapped by format entry 2824 together with entry 2829.
                        If String.Compare(FormHelper.CleanText(HashMatch.Groups(1).Value), _resourceLookup(2815), False) = 0 Then
                            AppSettings.UpdateHash = _resourceLookup(387)
                        Else
                            AppSettings.UpdateHash = String.Format(_resourceLookup(2824), FormHelper.CleanText(HashMatch.Groups(1).Value), _resourceLookup(2829))
                        End If
                    Else
                        AppSettings.UpdateHash = _resourceLookup(387)
                    End If
                    ' Set even when some fields fell back to entry 387; only the version is
                    ' checked again below.
                    AppSettings.ThereIsAnUpdate = True
                Else
                    AppSettings.ThereIsAnUpdate = False
                End If
            Else
                AppSettings.ThereIsAnUpdate = False
            End If
        Catch ex As Exception
            AppSettings.ThereIsAnUpdate = False
        End Try

        ' Only an UpdateVersion that System.Version accepts, such as 2.1.0.0, reaches the
        ' comparison; any other text, the fallback text too, ends like a failed check.
        Dim NewVersion As System.Version = Nothing
        If AppSettings.ThereIsAnUpdate = True AndAlso System.Version.TryParse(AppSettings.UpdateVersion, NewVersion) Then
            Dim CurrentVersion As New System.Version(Application.ProductVersion)
            If NewVersion = CurrentVersion Then
                System.Windows.Forms.MessageBox.Show(UiResources.NoUpdateAvailable, _resourceLookup(2361) & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf NewVersion > CurrentVersion Then
                Dim resultupdate As DialogResult

                resultupdate = System.Windows.Forms.MessageBox.Show(UiResources.NewUpdateAvailable, _resourceLookup(2361) & Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                If resultupdate = DialogResult.Yes Then
                    ' The download runs on BackgroundWorkerUpdate so the form stays responsive;
                    ' its result appears in BackgroundWorkerUpdate_RunWorkerCompleted.
                    BackgroundWorkerUpdate.RunWorkerAsync()
                End If
            ElseIf NewVersion < CurrentVersion Then
                System.Windows.Forms.MessageBox.Show(UiResources.NoUpdateAvailable, _resourceLookup(2361) & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Else
            System.Windows.Forms.MessageBox.Show(UiResources.UpdateServerUnavailableString, _resourceLookup(2361) & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

    End Sub
#End Region

#Region "Hash Workers"
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            ' Cancelling the dialog leaves the previous file, flags and results untouched.
            _selectedFile = OpenFileDialog1.FileName
            TextBox1.Text = _selectedFile
            _md5Checked = CheckBox1.Checked
            _sha1Checked = CheckBox2.Checked
            _sha256Checked = CheckBox3.Checked
            _sha384Checked = CheckBox4.Checked
            _sha512Checked = CheckBox5.Checked
            _crc32Checked = CheckBox6.Checked
            ' Each call starts at most one worker, so up to six digests of the same file are
            ' computed at the same time.
            StartHash(_md5Checked, BackgroundWorkerMD5, "MD5")
            StartHash(_sha1Checked, BackgroundWorkerSHA1, "SHA1")
            StartHash(_sha256Checked, BackgroundWorkerSHA256, "SHA256")
            StartHash(_sha384Checked, BackgroundWorkerSHA384, "SHA384")
            StartHash(_sha512Checked, BackgroundWorkerSHA512, "SHA512")
            StartHash(_crc32Checked, BackgroundWorkerCRC32, "CRC32")
        End If
    End Sub

    Private Sub StartHash(ByVal isChecked As Boolean, ByVal worker As BackgroundWorker, ByVal algorithm As String)
        ' A worker still busy from an earlier file is not restarted; its row receives the result
        ' of the run already in progress.
        If isChecked AndAlso worker.IsBusy <> True Then
            ' The algorithm name comes back as e.Argument in HashWorker_DoWork, which lets one
            ' handler serve all six workers.
            worker.RunWorkerAsync(algorithm)
        End If
    End Sub

    ''' <summary>
    ''' Gives the progress bar and the text box of a hash worker's row.
    ''' </summary>
    Private Function HashRow(ByVal worker As Object) As Control()
        If worker Is BackgroundWorkerMD5 Then Return {ProgressBar1, TextBox2}
        If worker Is BackgroundWorkerSHA1 Then Return {ProgressBar2, TextBox3}
        If worker Is BackgroundWorkerSHA256 Then Return {ProgressBar3, TextBox4}
        If worker Is BackgroundWorkerSHA384 Then Return {ProgressBar4, TextBox5}
        If worker Is BackgroundWorkerSHA512 Then Return {ProgressBar5, TextBox6}
        ' Any sender not matched above, the CRC32 worker among them, maps to ProgressBar6 and
        ' TextBox8.
        Return {ProgressBar6, TextBox8}
    End Function

    Private Sub HashWorker_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles BackgroundWorkerMD5.DoWork, BackgroundWorkerSHA1.DoWork, BackgroundWorkerSHA256.DoWork, BackgroundWorkerSHA384.DoWork, BackgroundWorkerSHA512.DoWork, BackgroundWorkerCRC32.DoWork
        ' Runs on a thread-pool thread, so it reads fields and never touches controls. It passes
        ' ComputeHash the worker it was started on, the same object HashRow maps back to a row,
        ' and an exception thrown here arrives as e.Error in the completed handler.
        e.Result = Hasher.ComputeHash(_selectedFile, CStr(e.Argument), CType(sender, BackgroundWorker))
    End Sub

    Private Sub HashWorker_ProgressChanged(ByVal sender As Object, ByVal e As ProgressChangedEventArgs) Handles BackgroundWorkerMD5.ProgressChanged, BackgroundWorkerSHA1.ProgressChanged, BackgroundWorkerSHA256.ProgressChanged, BackgroundWorkerSHA384.ProgressChanged, BackgroundWorkerSHA512.ProgressChanged, BackgroundWorkerCRC32.ProgressChanged
        ' Value throws if the percentage lies outside the bar's Minimum to Maximum, 0 to 100 by
        ' default.
        CType(HashRow(sender)(0), ProgressBar).Value = e.ProgressPercentage
    End Sub

    Private Sub HashWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs) Handles BackgroundWorkerMD5.RunWorkerCompleted, BackgroundWorkerSHA1.RunWorkerCompleted, BackgroundWorkerSHA256.RunWorkerCompleted, BackgroundWorkerSHA384.RunWorkerCompleted, BackgroundWorkerSHA512.RunWorkerCompleted, BackgroundWorkerCRC32.RunWorkerCompleted
        ' A file that can't be read shows its error in the row instead of a digest.
        HashRow(sender)(1).Text = If(e.Error Is Nothing, CStr(e.Result), e.Error.Message)
    End Sub

    Private Sub BackgroundWorkerVerify_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles BackgroundWorkerVerify.DoWork
        ' ChecksumString holds what Button14_Click set for the row, so it is told apart by the
        ' same numbers.
        Dim algorithms As New Dictionary(Of String, String) From {{_resourceLookup(2400), "CRC32"}, {_resourceLookup(2418), "MD5"}, {_resourceLookup(2423), "SHA1"}, {_resourceLookup(2432), "SHA256"}, {_resourceLookup(2441), "SHA384"}, {_resourceLookup(2450), "SHA512"}}
        ' The lookup throws KeyNotFoundException when ChecksumString matches none of the six keys.
        ' The compare is case-sensitive, so a hash shown in other letter case reports a mismatch,
        ' and the Boolean becomes e.Result.
        e.Result = String.Compare(Hasher.ComputeHash(FileLocation, algorithms(ChecksumString), BackgroundWorkerVerify), VerifyHash, False) = 0
    End Sub

    Private Sub BackgroundWorkerVerify_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs) Handles BackgroundWorkerVerify.RunWorkerCompleted
        ' Restored before any message is shown, whether the run succeeded or failed.
        Button9.Visible = True
        Circle1.StopCircle()
        ' Error is checked first for the same reason as in HashWorker_RunWorkerCompleted: reading
        ' Result after a failure would throw.
        If e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.Message, _resourceLookup(2361) & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf CBool(e.Result) Then
            MessageBox.Show(UiResources.HashDoesMatch, _resourceLookup(2361) & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show(UiResources.HashDoesNotMatch, _resourceLookup(2361) & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub TextBox7_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles TextBox7.DragEnter
        ' Only file drops get the Copy effect; anything else keeps None and the drop is refused.
        ' Drops reach TextBox7 only in file mode, where Button3 sets AllowDrop.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.Copy
    End Sub

    Private Sub TextBox7_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles TextBox7.DragDrop
        ' When several files are dropped, only the first path is kept.
        TextBox7.Text = CType(e.Data.GetData(DataFormats.FileDrop), String())(0)
    End Sub

    Private Sub BackgroundWorkerUpdate_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles BackgroundWorkerUpdate.DoWork
        ' The local file name is the last segment of UpdateURL's path, so a URL ending in
        ' /files/setup.exe saves setup.exe into InstallLocation. A URL that isn't absolute makes
        ' Uri throw, which arrives as e.Error.
        Dim target As String = Path.Combine(AppSettings.InstallLocation, Path.GetFileName(New Uri(AppSettings.UpdateURL).LocalPath))
        Using WebClientObject As New WebClient
            WebClientObject.Proxy = Nothing
            WebClientObject.DownloadFile(AppSettings.UpdateURL, target)
        End Using
        ' The saved path is returned so the completed handler can show where the file went.
        e.Result = target
    End Sub

    Private Sub BackgroundWorkerUpdate_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs) Handles BackgroundWorkerUpdate.RunWorkerCompleted
        ' Any download error shows the same server-unavailable message as a failed update check.
        If e.Error Is Nothing Then
            MessageBox.Show(CStr(e.Result), _resourceLookup(2361) & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show(UiResources.UpdateServerUnavailableString, _resourceLookup(2361) & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub
#End Region

End Class
