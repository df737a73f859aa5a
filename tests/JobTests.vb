' Each job as the program's buttons and menus run it, on this thread's default Form1 (the one that the modules update).
Public Class JobTests

    ' The main window as the program starts it: a new default instance, shown so that Form1_Load runs.
    Private Function Started() As Form1
        ' Assigning Nothing drops the previous test's default instance, so the read on the next
        ' line builds a new Form1 and no text, settings or dialogs carry over between tests.
        Global.TextEncoderVer3.My.MyProject.Forms.Form1 = Nothing
        Dim form = Global.TextEncoderVer3.My.MyProject.Forms.Form1
        form.Show()
        Return form
    End Function

    ' Runs click while a timer presses the default (or cancel) button of the innermost modal window; returns the first one's caption.
    Private Function Answering(ByVal click As Action, Optional ByVal cancel As Boolean = False) As String
        Dim caption As String = Nothing
        ' Tick handlers of this Windows Forms timer run only while the thread pumps messages,
        ' which happens inside any modal loop that click opens; Using stops the timer once click
        ' returns, so it cannot press buttons in later tests.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ' Application.OpenForms keeps forms in opening order, so
                                       ' the last modal one is the innermost; when none is open,
                                       ' this tick does nothing and the next comes 100 ms later.
                                       Dim modal = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(open) open.Modal)
                                       If modal Is Nothing Then Exit Sub
                                       ' Only the first caption is kept, so windows pressed later
                                       ' in the same click do not overwrite it; it stays Nothing
                                       ' when no modal form appeared.
                                       If caption Is Nothing Then caption = modal.Text
                                       If cancel Then modal.CancelButton.PerformClick() Else modal.AcceptButton.PerformClick()
                                   End Sub
            timer.Start()
            ' click runs synchronously and returns only after every modal window it opened has
            ' been closed by the tick handler.
            click()
        End Using
        Return caption
    End Function

    ''' <summary>
    ''' Both password boxes get the same value so the match check passes, and Button1 is pressed as
    ''' a user would, running the whole encryption handler.
    ''' </summary>
    Private Sub Encrypt(ByVal form As Form1, ByVal text As String, ByVal password As String)
        form.Org_Txt.Text = text
        form.Txt_Pass.Text = password
        form.Txt_RPass.Text = password
        form.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub StartShowsStoredOpacityAndSystemAndRefreshesFreeMemory()
        ' Stored before Started so that Form1_Load reads 0.8, then reset at once so later tests
        ' start fully opaque.
        Global.TextEncoderVer3.My.Settings.OpacityS = "0.8"
        Dim form = Started()
        Global.TextEncoderVer3.My.Settings.OpacityS = "1"
        Assert.Equal(0.8, form.Opacity, 2)
        Assert.Equal(My.Computer.Info.OSFullName, form.NSOs.Text)
        Assert.Matches("^전체 메모리 : \d+ MB$", form.NSMemory.Text)
        ' Clearing the label and waiting up to 7 seconds shows it is refilled after load without
        ' any call; DoEvents lets the form's message-driven work run on this thread.
        form.NSAMemory.Text = ""
        Dim until = Now.AddSeconds(7)
        Do While form.NSAMemory.Text = "" AndAlso Now < until
            Application.DoEvents()
        Loop
        Assert.Matches("^남은 메모리 : \d+ MB$", form.NSAMemory.Text)
    End Sub

    <Fact>
    Public Sub EncryptWritesLengthsPasswordAndTextAsDigits()
        Dim form = Started()
        Encrypt(form, "Hello 안녕", "pw")
        ' 01 digits, 8 letters, 02 password letters, 2 digits, 12 digits of password, 6 per ASCII and 8 per Korean letter.
        Assert.Matches("^01802212\d{64}$", form.Chg_Txt.Text)
        ' Characters are counted, not bytes: "Hello 안녕" has 8, including the space.
        Assert.Equal("원본 : 8", form.Org_Count.Text)
        ' 72 = 8 header digits + 12 password digits + 6 × 6 for the six ASCII characters + 2 × 8
        ' for the two Korean ones.
        Assert.Equal("변환 : 72", form.Chg_Count.Text)
        Assert.Equal(100, form.ProgressBar1.Value)
        Assert.Equal("완료", form.NS.Text)
    End Sub

    <Fact>
    Public Sub EncryptRefusesEmptyOrDifferentPasswords()
        Dim form = Started()
        form.Org_Txt.Text = "text"
        ' The cases are both boxes empty, confirmation empty, and two boxes that differ only in
        ' letter case; a modal window must appear in each, and no output is written.
        For Each passwords In {({"", ""}), ({"pw", ""}), ({"pw", "pW"})}
            form.Txt_Pass.Text = passwords(0)
            form.Txt_RPass.Text = passwords(1)
            Assert.NotNull(Answering(AddressOf form.Button1.PerformClick))
            Assert.Equal("", form.Chg_Txt.Text)
        Next
    End Sub

    <Fact>
    Public Sub DecryptGivesBackKoreanAndAsciiForLongPassword()
        Dim form = Started()
        ' The 12-letter password needs two digits for its length, and the text mixes Korean, ASCII
        ' and a line feed.
        Encrypt(form, "비밀 글 Text 123" & vbLf & "둘째 줄", "password1234")
        form.Org_Txt.Text = form.Chg_Txt.Text
        form.Button2.PerformClick()
        Assert.Equal("비밀 글 Text 123" & vbLf & "둘째 줄", form.Chg_Txt.Text)
        ' 18 counts the line feed as one character: 13 in the first line, 1 for vbLf, 4 in the
        ' second.
        Assert.Equal("변환 : 18", form.Chg_Count.Text)
    End Sub

    <Fact>
    Public Sub DecryptRefusesPasswordOfWrongLengthOrLetters()
        Dim form = Started()
        Encrypt(form, "secret", "abcd")
        form.Org_Txt.Text = form.Chg_Txt.Text
        ' Emptying the output first means any text written by a refused decryption would be seen.
        form.Chg_Txt.Text = ""
        ' "abcde" has the wrong length, while "abcx" has the right length with a wrong letter;
        ' both must raise a window captioned "오류".
        For Each wrong In {"abcde", "abcx"}
            form.Txt_Pass.Text = wrong
            form.Txt_RPass.Text = wrong
            Assert.Equal("오류", Answering(AddressOf form.Button2.PerformClick))
            Assert.Equal("", form.Chg_Txt.Text)
        Next
    End Sub

    <Fact>
    Public Sub NewTextClearsTextsPasswordsAndCounts()
        Dim form = Started()
        Encrypt(form, "text", "pw")
        form.새글ToolStripMenuItem.PerformClick()
        Assert.Equal("", form.Org_Txt.Text & form.Chg_Txt.Text & form.Txt_Pass.Text & form.Txt_RPass.Text)
        Assert.Equal("원본 : 0", form.Org_Count.Text)
        Assert.Equal("변환 : 0", form.Chg_Count.Text)
    End Sub

    <Fact>
    Public Sub OpenReadsAnsiFileInLocaleCodePageAndUnicodeFileAsUtf8()
        Dim form = Started()
        Dim ansi = Path.GetTempFileName()
        Dim unicode = Path.GetTempFileName()
        ' Code page 949 is the Korean ANSI code page; the UTF-8 file is written without a byte
        ' order mark, so reading it cannot rely on one.
        File.WriteAllText(ansi, "한글 ANSI", Encoding.GetEncoding(949))
        File.WriteAllText(unicode, "한글 유니코드", New UTF8Encoding(False))
        ' The file name is preset so that accepting the open dialog reads this file.
        form.OpenFileDialog1.FileName = ansi
        Answering(AddressOf form.ANSIToolStripMenuItem.PerformClick)
        Assert.Equal("한글 ANSI", form.Org_Txt.Text)
        form.OpenFileDialog1.FileName = unicode
        Answering(AddressOf form.UnicodeToolStripMenuItem.PerformClick)
        Assert.Equal("한글 유니코드", form.Org_Txt.Text)
        ' 7 is 2 Korean letters, a space and 4 more Korean letters.
        Assert.Equal("원본 : 7", form.Org_Count.Text)
        ' Cancelling either open keeps the edited text instead of reading the last file again.
        form.Org_Txt.Text = "고친 글"
        For Each open In {form.ANSIToolStripMenuItem, form.UnicodeToolStripMenuItem}
            Answering(AddressOf open.PerformClick, cancel:=True)
            Assert.Equal("고친 글", form.Org_Txt.Text)
        Next
    End Sub

    <Fact>
    Public Sub SaveWritesConvertedTextWithFilterOfLastRun()
        Dim form = Started()
        ' The random name has no extension, so each save below can add its own.
        Dim saved = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Encrypt(form, "평문 plain", "pw")
        form.SaveFileDialog1.FileName = saved & ".tet"
        Answering(AddressOf form.저장ToolStripMenuItem.PerformClick)
        ' The filter is set by the save itself from the last run, which here was encryption.
        Assert.StartsWith("암호화된 텍스트 파일", form.SaveFileDialog1.Filter)
        Assert.Equal(form.Chg_Txt.Text, File.ReadAllText(saved & ".tet"))
        form.Org_Txt.Text = form.Chg_Txt.Text
        ' Decrypting puts the plain text back in Chg_Txt, so the next save uses the text filter
        ' and writes in code page 949.
        form.Button2.PerformClick()
        form.SaveFileDialog1.FileName = saved & ".txt"
        Answering(AddressOf form.저장ToolStripMenuItem.PerformClick)
        Assert.StartsWith("텍스트 파일", form.SaveFileDialog1.Filter)
        Assert.Equal("평문 plain", File.ReadAllText(saved & ".txt", Encoding.GetEncoding(949)))
        ' Cancelling a later save leaves the last saved file alone.
        form.Chg_Txt.Text = ""
        Answering(AddressOf form.저장ToolStripMenuItem.PerformClick, cancel:=True)
        Assert.Equal("평문 plain", File.ReadAllText(saved & ".txt", Encoding.GetEncoding(949)))
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim form = Started()
        ' A form shown with Show is disposed when it closes, so IsDisposed proves the window
        ' really closed.
        form.종료ToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub CopyPutsEitherTextOnClipboard()
        Dim form = Started()
        Encrypt(form, "원본", "pw")
        ' Each copy menu puts one box's text on the clipboard: first the original, then the
        ' converted.
        form.원본텍스트복사ToolStripMenuItem.PerformClick()
        Assert.Equal("원본", Clipboard.GetText())
        form.변환텍스트복사ToolStripMenuItem.PerformClick()
        Assert.Equal(form.Chg_Txt.Text, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub VersionMenuShowsNameAndVersionAndOpensAgainAfterClosing()
        Dim form = Started()
        form.버젼ToolStripMenuItem.PerformClick()
        Dim dialog = Global.TextEncoderVer3.My.MyProject.Forms.Version
        ' The name and number come from the assembly's product name and version.
        Assert.Equal("TextEncoderVer3", dialog.VerName.Text)
        Assert.Equal("버전 3.0.0.0", dialog.VerNumber.Text)
        dialog.VerOkay.PerformClick()
        Assert.True(dialog.IsDisposed)
        ' The disposed default instance is rebuilt when read again, so a second menu click must
        ' show a new, visible window.
        form.버젼ToolStripMenuItem.PerformClick()
        Assert.True(Global.TextEncoderVer3.My.MyProject.Forms.Version.Visible)
    End Sub

    <Fact>
    Public Sub OpacityDialogShowsMovesAppliesStoresResetsAndCancels()
        Dim form = Started()
        form.Opacity = 0.5
        form.투명도ToolStripMenuItem.PerformClick()
        Dim dialog = Global.TextEncoderVer3.My.MyProject.Forms.Opacity
        ' A form opacity of 0.5 shows as "50%" when the dialog opens.
        Assert.Equal("50%", dialog.OpP.Text)
        ' Moving the bar to 5 raises its Scroll event as a drag does.
        dialog.OpHscroll.Value = 5
        ' OnScroll is protected, so it is called by reflection; setting Value alone raises no
        ' Scroll event.
        GetType(ScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(dialog.OpHscroll, {New ScrollEventArgs(ScrollEventType.ThumbTrack, 5)})
        Assert.Equal("10%", dialog.OpP.Text)
        dialog.OpOkay.PerformClick()
        Assert.True(dialog.IsDisposed)
        ' OK applies the bar's 10% to Form1 as 0.1 and stores the same value in OpacityS.
        Assert.Equal(0.1, form.Opacity, 2)
        Assert.Equal(0.1, CDbl(Global.TextEncoderVer3.My.Settings.OpacityS), 2)
        form.투명도ToolStripMenuItem.PerformClick()
        dialog = Global.TextEncoderVer3.My.MyProject.Forms.Opacity
        ' OpD resets only the dialog to 100%; Cancel then closes it without applying, so Form1
        ' stays at 0.1.
        dialog.OpD.PerformClick()
        Assert.Equal("100%", dialog.OpP.Text)
        dialog.OpCancel.PerformClick()
        Assert.True(dialog.IsDisposed)
        Assert.Equal(0.1, form.Opacity, 2)
        ' Restored so later tests start fully opaque.
        Global.TextEncoderVer3.My.Settings.OpacityS = "1"
    End Sub
End Class
