''' <summary>
''' Main window of a password-based text encryptor. Button1 wraps the text in Org_Txt with a length
''' header and the encoded password, and Button2 checks the password against that header before
''' decoding. Both buttons lock the inputs and menus, start Timer for the elapsed-time display, and
''' unlock everything when they finish. NState records whether the last result was encrypted (0) or
''' decrypted (1), and the save handler uses it to pick the default file filter. Menu items load
''' Org_Txt either as Unicode or through the legacy binary file functions, and Timer2 keeps the
''' free-memory readout current.
''' </summary>
Class Form1
    ''' <summary>
    ''' CTime holds whole seconds elapsed. NState is 0 after encrypting, loading or clearing, and 1
    ''' after decrypting.
    ''' </summary>
    Private CTime, NState As Short
    ''' <summary>
    ''' STime is the tick count (100 ns units) taken when a conversion starts, and Timer_Tick
    ''' measures from it.
    ''' </summary>
    Private STime As Long
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' In VB an empty string equals Nothing, so this rejects blank password boxes.
        If Txt_Pass.Text = Nothing Or Txt_RPass.Text = Nothing Then
            MsgBox("비밀번호를 입력 해주세요.  ")
            Exit Sub
        End If
        If Txt_Pass.Text <> Txt_RPass.Text Then
            MsgBox("입력된 두 비밀번호가 일치 하지 않습니다.  ")
            Exit Sub
        End If
        Dim PW As String = Nothing
        Dim LG1 As String
        Dim LG2 As String
        Dim LG2Len As String
        Dim Pas As String = Nothing
        STime = Now.Ticks
        ' Controls are locked so no second conversion, load or save can start while this one runs.
        ' They are restored at the end.
        Timer.Enabled = True '타이머 시작 
        Button1.Enabled = False '버튼 비활성화 
        Button2.Enabled = False '버튼 비활성화 
        Org_Txt.ReadOnly = True   '입력 비활성 
        변환텍스트복사ToolStripMenuItem.Enabled = False
        종료ToolStripMenuItem.Enabled = False
        새글ToolStripMenuItem.Enabled = False
        열기ToolStripMenuItem.Enabled = False
        저장ToolStripMenuItem.Enabled = False
        UpdateToolStripMenuItem.Enabled = False
        Org_Count.Text = "원본 : " & Len(Org_Txt.Text)
        Chg_Count.Text = "변환 : 0"
        PTime.Text = 0
        ATime.Text = "측정중"
        Chg_Txt.Text = ""
        NS.Text = "패스워드 암호화"
        Pas = EModule.Encode(Txt_Pass.Text)
        NS.Text = "패스워드 암호화 완료"
        ProgressBar1.Value = 0
        LG1 = Len(Pas)
        ' PW is the password length padded to two digits, e.g. 6 becomes "06". Button2 reads
        ' exactly these two characters back.
        If Len(Txt_Pass.Text) <= 9 Then
            PW = "0" & Len(Txt_Pass.Text)
        Else
            PW = Len(Txt_Pass.Text)
        End If
        LG2 = Len(Org_Txt.Text)
        ' LG2 is the source length as text and LG2Len is its digit count, padded to two digits.
        ' Button2 reads the first two characters to find where PW starts.
        If Len(LG2) <= 9 Then '한글자리수
            LG2Len = "0" & Len(LG2)
        Else '두글자리수 이상 
            LG2Len = Len(LG2)
        End If
        NS.Text = "텍스트 암호화"
        ' The output is laid out as the digit count of the source length, the source length, the
        ' password length, the digit count of LG1, LG1, the encoded password, then the encoded
        ' text. For example, 1234 characters, a 6-character password and a 40-character Pas give
        ' "04" "1234" "06" "2" "40", followed by Pas and the encoded body.
        Chg_Txt.Text = LG2Len & LG2 & PW & Len(LG1) & LG1 & Pas & EModule.Encode(Org_Txt.Text) '실제 알고리즘 
        NS.Text = "텍스트 암호화 완료"
        NS.Text = "텍스트 작성중"
        Chg_Count.Text = "변환 : " & Len(Chg_Txt.Text)
        ' If no estimate replaced the placeholder during the run, the elapsed time is used as the
        ' completion time.
        If ATime.Text = "측정중" Then
            ATime.Text = PTime.Text
        End If
        NState = 0
        Timer.Enabled = False '타이머 정지 
        Button1.Enabled = True '버튼 활성화 
        Button2.Enabled = True '버튼 활성화 
        Org_Txt.ReadOnly = False   '입력 활성 
        변환텍스트복사ToolStripMenuItem.Enabled = True
        종료ToolStripMenuItem.Enabled = True
        새글ToolStripMenuItem.Enabled = True
        열기ToolStripMenuItem.Enabled = True
        저장ToolStripMenuItem.Enabled = True
        UpdateToolStripMenuItem.Enabled = True
        NS.Text = "완료"  '상태 표시 


    End Sub
    Private Sub 새글ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 새글ToolStripMenuItem.Click
        Org_Txt.Text = "" '원본 입력 
        Chg_Txt.Text = "" '변환 입력 
        Txt_Pass.Text = "" '비밀번호 입력 
        Txt_RPass.Text = "" '비밀번호 확인 입력 
        Org_Count.Text = "원본 : 0" '문자수 표시 
        Chg_Count.Text = "변환 : 0" '문자수 표시 
        PTime.Text = "0초" '경과 시간 
        ATime.Text = "" '완료 시간  
        NState = 0
        ProgressBar1.Value = 0 '진행 상태 바 
        NS.Text = "" '상태 표시 
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.자물쇠
        ' Restores the window opacity from the saved application setting.
        Opacity = My.Settings.OpacityS
        Org_Count.Text = "원본 : 0"
        Chg_Count.Text = "변환 : 0"
        NState = 0 '작업 세팅
        NSOs.Text = My.Computer.Info.OSFullName
        ' Integer division by 1048576 converts bytes to whole megabytes, e.g. 8589934592 bytes
        ' shows 8192 MB.
        NSMemory.Text = "전체 메모리 : " & CLng(My.Computer.Info.TotalPhysicalMemory) \ 1048576 & " MB"
        NSAMemory.Text = "남은 메모리 : " & CLng(My.Computer.Info.AvailablePhysicalMemory) \ 1048576 & " MB"
    End Sub


    Private Sub Org_Txt_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Org_Txt.DragDrop

    End Sub


    Private Sub UnicodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnicodeToolStripMenuItem.Click
        ' Cancelling the dialog or returning an empty file name leaves the current text untouched.
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        If OpenFileDialog1.FileName = Nothing Then Exit Sub
        NS.Text = "텍스트 읽는중"
        Org_Txt.Text = ""
        Chg_Txt.Text = ""
        ' DoEvents lets the cleared boxes and status text repaint before the read blocks the UI
        ' thread.
        My.Application.DoEvents()
        ' ReadAllText detects a byte order mark and otherwise reads the file as UTF-8.
        Org_Txt.Text = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)
        Org_Count.Text = "원본 : " & Len(Org_Txt.Text)
        Chg_Count.Text = "변환 : 0"
        PTime.Text = "0초"
        ATime.Text = ""
        ' Password boxes and state are reset so a newly loaded file is not processed with an
        ' earlier password.
        Txt_Pass.Text = ""
        Txt_RPass.Text = ""
        NState = 0
        ProgressBar1.Value = 0
        NS.Text = ""
    End Sub

    Private Sub ANSIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ANSIToolStripMenuItem.Click
        Dim FNumb As Short
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        If OpenFileDialog1.FileName = Nothing Then Exit Sub
        NS.Text = "텍스트 읽는중"
        Org_Txt.Text = ""
        Chg_Txt.Text = ""
        My.Application.DoEvents()
        ' FreeFile supplies an unused file number. The file is read in binary mode as one string
        ' of LOF bytes, then closed.
        FNumb = FreeFile()
        FileOpen(FNumb, OpenFileDialog1.FileName, OpenMode.Binary)
        Org_Txt.Text = InputString(FNumb, LOF(FNumb))
        FileClose(FNumb)
        Org_Count.Text = "원본 : " & Len(Org_Txt.Text)
        Chg_Count.Text = "변환 : 0"
        PTime.Text = "0초"
        ATime.Text = ""
        Txt_Pass.Text = ""
        Txt_RPass.Text = ""
        NState = 0
        ProgressBar1.Value = 0
        NS.Text = ""
    End Sub

 
    Private Sub 종료ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 종료ToolStripMenuItem.Click
        Me.Close()
    End Sub

 
    Private Sub 투명도ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 투명도ToolStripMenuItem.Click
        My.Forms.Opacity.Show()
    End Sub

 
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        ' Ticks are 100 ns, so multiplying by 0.0000001 gives seconds, which are stored in the
        ' Short field.
        CTime = (Now.Ticks - STime) * 0.0000001
        PTime.Text = CTime & "초"
        If ProgressBar1.Value = 0 Then Exit Sub
        ' Estimates the total time from the progress percentage: 10 seconds at 25 gives 1000 \ 25
        ' = 40초.
        ATime.Text = (CTime * 100) \ ProgressBar1.Value & "초"
    End Sub

 
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If Txt_Pass.Text = Nothing Or Txt_RPass.Text = Nothing Then
            MsgBox("비밀번호를 입력 해주세요.  ")
            Exit Sub
        End If
        If Txt_Pass.Text <> Txt_RPass.Text Then
            MsgBox("입력된 두 비밀번호가 일치 하지 않습니다.  ")
            Exit Sub
        End If
        ' Before the full password check, reads the two-digit password length from the header. The
        ' first two characters give the digit count n of the source length, so the password length
        ' starts at position n + 3. With the header 04123406..., n is 4 and Mid at position 7
        ' returns "06".
        If Val(Mid(Org_Txt.Text, (2 + Val(Mid(Org_Txt.Text, 1, 2))) + 1, 2)) <> Len(Txt_Pass.Text) Then
            MsgBox("잘못된 비밀번호를 입력하셨습니다.  ", , "오류")
            Exit Sub
        End If
        ' The password recovered from the header by PDecode must match exactly before decoding
        ' proceeds.
        If Txt_Pass.Text <> DPass.PDecode(Org_Txt.Text) Then
            MsgBox("잘못된 비밀번호를 입력하셨습니다.  ", , "오류")
            Exit Sub
        End If

        STime = Now.Ticks
        Timer.Enabled = True '타이머 시작 
        Button1.Enabled = False '버튼 비활성화 
        Button2.Enabled = False '버튼 비활성화 
        Org_Txt.ReadOnly = True   '입력 비활성 
        종료ToolStripMenuItem.Enabled = False
        변환텍스트복사ToolStripMenuItem.Enabled = False
        새글ToolStripMenuItem.Enabled = False
        열기ToolStripMenuItem.Enabled = False
        저장ToolStripMenuItem.Enabled = False
        UpdateToolStripMenuItem.Enabled = False
        NS.Text = "비밀번호 확인중"  '상태 표시 
        PTime.Text = 0 '경과 시간 
        ATime.Text = 0 '완료 시간  
        Org_Count.Text = "원본 : " & Len(Org_Txt.Text) '문자수 표시 
        Chg_Count.Text = "변환 : 0"
        PTime.Text = 0 '경과 시간 
        ATime.Text = "측정중" '완료 시간  
        NS.Text = "텍스트 복호화"  '상태 표시 
        Chg_Txt.Text = DModule.Decode(Org_Txt.Text)
        ' Marks the result as plain text so the save dialog offers .txt first.
        NState = 1
        NS.Text = "텍스트 암호화 완료"
        NS.Text = "텍스트 작성중"  '상태 표시 
        If ATime.Text = "측정중" Then
            ATime.Text = PTime.Text '완료 시간  
        End If
        Chg_Count.Text = "변환 : " & Len(Chg_Txt.Text)
        Timer.Enabled = False '타이머 정지 
        Button1.Enabled = True '버튼 활성화 
        Button2.Enabled = True '버튼 활성화 
        Org_Txt.ReadOnly = False   '입력 활성 
        종료ToolStripMenuItem.Enabled = True
        변환텍스트복사ToolStripMenuItem.Enabled = True
        새글ToolStripMenuItem.Enabled = True
        열기ToolStripMenuItem.Enabled = True
        저장ToolStripMenuItem.Enabled = True
        UpdateToolStripMenuItem.Enabled = True
        NS.Text = "완료"  '상태 표시 
    End Sub


    Private Sub 저장ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 저장ToolStripMenuItem.Click
        ' NState only reorders the filter list so the first entry matches the content. Any listed
        ' type can still be chosen.
        Select Case NState
            Case 0
                SaveFileDialog1.Filter = "암호화된 텍스트 파일(*.tet)|*.tet|텍스트 파일(*.txt)|*.txt|모든 파일(*.*)|*.*"
            Case 1
                SaveFileDialog1.Filter = "텍스트 파일(*.txt)|*.txt|암호화된 텍스트 파일(*.tet)|*.tet|모든 파일(*.*)|*.*"
        End Select
        If SaveFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        If SaveFileDialog1.FileName = "" Then Exit Sub
        ' Writes with the current culture's ANSI code page and replaces any existing file content,
        ' since append is False.
        My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, Chg_Txt.Text, False, System.Text.Encoding.GetEncoding(Globalization.CultureInfo.CurrentCulture.TextInfo.ANSICodePage))
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Refreshes the free-memory figure using the same megabyte conversion as at load.
        NSAMemory.Text = "남은 메모리 : " & CLng(My.Computer.Info.AvailablePhysicalMemory) \ 1048576 & " MB"
    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

 
    Private Sub 변환텍스트복사ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 변환텍스트복사ToolStripMenuItem.Click
        ' Empty text is skipped because Clipboard.SetText rejects an empty string.
        If Chg_Txt.Text = Nothing Then
        Else
            My.Computer.Clipboard.SetText(Chg_Txt.Text)
        End If
    End Sub

    Private Sub 원본텍스트복사ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 원본텍스트복사ToolStripMenuItem.Click
        ' Same guard as the converted-text copy, applied to the source box.
        If Org_Txt.Text = Nothing Then
        Else
            My.Computer.Clipboard.SetText(Org_Txt.Text)
        End If
    End Sub


    Private Sub 붙여넣기ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Computer.Keyboard.SendKeys("^&{C}")
    End Sub

    Private Sub 버젼ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 버젼ToolStripMenuItem.Click
        My.Forms.Version.Show()
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click


    End Sub
End Class
