<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.파일ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.새글ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.열기ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ANSIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnicodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.저장ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.종료ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.편집ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.원본텍스트복사ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.변환텍스트복사ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.설정ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.투명도ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.정보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.버젼ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.도움말ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Txt_Pass = New System.Windows.Forms.TextBox()
        Me.Org_Txt = New System.Windows.Forms.RichTextBox()
        Me.Chg_Txt = New System.Windows.Forms.RichTextBox()
        Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.TopToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Org_Count = New System.Windows.Forms.Label()
        Me.Chg_Count = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.NS = New System.Windows.Forms.Label()
        Me.PTime = New System.Windows.Forms.Label()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Txt_RPass = New System.Windows.Forms.TextBox()
        Me.ATime = New System.Windows.Forms.Label()
        Me.PTLable = New System.Windows.Forms.Label()
        Me.ATLable = New System.Windows.Forms.Label()
        Me.TGroup = New System.Windows.Forms.GroupBox()
        Me.PGroup = New System.Windows.Forms.GroupBox()
        Me.NSMemory = New System.Windows.Forms.Label()
        Me.NSOs = New System.Windows.Forms.Label()
        Me.SGroup = New System.Windows.Forms.GroupBox()
        Me.NSAMemory = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.TGroup.SuspendLayout()
        Me.PGroup.SuspendLayout()
        Me.SGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.파일ToolStripMenuItem, Me.편집ToolStripMenuItem, Me.설정ToolStripMenuItem, Me.정보ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(686, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '파일ToolStripMenuItem
        '
        Me.파일ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.새글ToolStripMenuItem, Me.열기ToolStripMenuItem, Me.저장ToolStripMenuItem, Me.종료ToolStripMenuItem})
        Me.파일ToolStripMenuItem.Name = "파일ToolStripMenuItem"
        Me.파일ToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.파일ToolStripMenuItem.Text = "파일"
        '
        '새글ToolStripMenuItem
        '
        Me.새글ToolStripMenuItem.Name = "새글ToolStripMenuItem"
        Me.새글ToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.새글ToolStripMenuItem.Text = "새 텍스트"
        '
        '열기ToolStripMenuItem
        '
        Me.열기ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ANSIToolStripMenuItem, Me.UnicodeToolStripMenuItem})
        Me.열기ToolStripMenuItem.Name = "열기ToolStripMenuItem"
        Me.열기ToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.열기ToolStripMenuItem.Text = "열기"
        '
        'ANSIToolStripMenuItem
        '
        Me.ANSIToolStripMenuItem.Name = "ANSIToolStripMenuItem"
        Me.ANSIToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.ANSIToolStripMenuItem.Text = "ANSI"
        '
        'UnicodeToolStripMenuItem
        '
        Me.UnicodeToolStripMenuItem.Name = "UnicodeToolStripMenuItem"
        Me.UnicodeToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.UnicodeToolStripMenuItem.Text = "유니코드"
        '
        '저장ToolStripMenuItem
        '
        Me.저장ToolStripMenuItem.Name = "저장ToolStripMenuItem"
        Me.저장ToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.저장ToolStripMenuItem.Text = "저장"
        '
        '종료ToolStripMenuItem
        '
        Me.종료ToolStripMenuItem.Name = "종료ToolStripMenuItem"
        Me.종료ToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.종료ToolStripMenuItem.Text = "종료"
        '
        '편집ToolStripMenuItem
        '
        Me.편집ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.원본텍스트복사ToolStripMenuItem, Me.변환텍스트복사ToolStripMenuItem})
        Me.편집ToolStripMenuItem.Name = "편집ToolStripMenuItem"
        Me.편집ToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.편집ToolStripMenuItem.Text = "편집"
        '
        '원본텍스트복사ToolStripMenuItem
        '
        Me.원본텍스트복사ToolStripMenuItem.Name = "원본텍스트복사ToolStripMenuItem"
        Me.원본텍스트복사ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.원본텍스트복사ToolStripMenuItem.Text = "원본 텍스트 복사"
        '
        '변환텍스트복사ToolStripMenuItem
        '
        Me.변환텍스트복사ToolStripMenuItem.Name = "변환텍스트복사ToolStripMenuItem"
        Me.변환텍스트복사ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.변환텍스트복사ToolStripMenuItem.Text = "변환된 텍스트 복사"
        '
        '설정ToolStripMenuItem
        '
        Me.설정ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.투명도ToolStripMenuItem})
        Me.설정ToolStripMenuItem.Name = "설정ToolStripMenuItem"
        Me.설정ToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.설정ToolStripMenuItem.Text = "설정"
        '
        '투명도ToolStripMenuItem
        '
        Me.투명도ToolStripMenuItem.Name = "투명도ToolStripMenuItem"
        Me.투명도ToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.투명도ToolStripMenuItem.Text = "불투명도"
        '
        '정보ToolStripMenuItem
        '
        Me.정보ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpdateToolStripMenuItem, Me.버젼ToolStripMenuItem, Me.도움말ToolStripMenuItem})
        Me.정보ToolStripMenuItem.Name = "정보ToolStripMenuItem"
        Me.정보ToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.정보ToolStripMenuItem.Text = "정보"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.UpdateToolStripMenuItem.Text = "Update"
        '
        '버젼ToolStripMenuItem
        '
        Me.버젼ToolStripMenuItem.Name = "버젼ToolStripMenuItem"
        Me.버젼ToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.버젼ToolStripMenuItem.Text = "버전"
        '
        '도움말ToolStripMenuItem
        '
        Me.도움말ToolStripMenuItem.Name = "도움말ToolStripMenuItem"
        Me.도움말ToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.도움말ToolStripMenuItem.Text = "도움말"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(418, 37)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(103, 27)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "암호화"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Txt_Pass
        '
        Me.Txt_Pass.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Txt_Pass.Location = New System.Drawing.Point(8, 16)
        Me.Txt_Pass.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_Pass.MaxLength = 20
        Me.Txt_Pass.Name = "Txt_Pass"
        Me.Txt_Pass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Txt_Pass.Size = New System.Drawing.Size(130, 21)
        Me.Txt_Pass.TabIndex = 2
        '
        'Org_Txt
        '
        Me.Org_Txt.EnableAutoDragDrop = True
        Me.Org_Txt.HideSelection = False
        Me.Org_Txt.Location = New System.Drawing.Point(5, 107)
        Me.Org_Txt.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.Org_Txt.Name = "Org_Txt"
        Me.Org_Txt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.Org_Txt.Size = New System.Drawing.Size(335, 401)
        Me.Org_Txt.TabIndex = 1
        Me.Org_Txt.Text = ""
        '
        'Chg_Txt
        '
        Me.Chg_Txt.Location = New System.Drawing.Point(346, 107)
        Me.Chg_Txt.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Chg_Txt.Name = "Chg_Txt"
        Me.Chg_Txt.ReadOnly = True
        Me.Chg_Txt.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.Chg_Txt.Size = New System.Drawing.Size(335, 401)
        Me.Chg_Txt.TabIndex = 6
        Me.Chg_Txt.Text = ""
        '
        'BottomToolStripPanel
        '
        Me.BottomToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BottomToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'TopToolStripPanel
        '
        Me.TopToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopToolStripPanel.Name = "TopToolStripPanel"
        Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TopToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'RightToolStripPanel
        '
        Me.RightToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RightToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'LeftToolStripPanel
        '
        Me.LeftToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LeftToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.Size = New System.Drawing.Size(25, 0)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 535)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(686, 0)
        Me.StatusStrip1.TabIndex = 7
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Org_Count
        '
        Me.Org_Count.AutoSize = True
        Me.Org_Count.Location = New System.Drawing.Point(6, 517)
        Me.Org_Count.Name = "Org_Count"
        Me.Org_Count.Size = New System.Drawing.Size(47, 12)
        Me.Org_Count.TabIndex = 11
        Me.Org_Count.Text = "원본 : 0"
        '
        'Chg_Count
        '
        Me.Chg_Count.AutoSize = True
        Me.Chg_Count.Location = New System.Drawing.Point(160, 517)
        Me.Chg_Count.Name = "Chg_Count"
        Me.Chg_Count.Size = New System.Drawing.Size(47, 12)
        Me.Chg_Count.TabIndex = 12
        Me.Chg_Count.Text = "변환 : 0"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(346, 514)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(335, 16)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 13
        '
        'NS
        '
        Me.NS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NS.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.NS.Location = New System.Drawing.Point(154, 34)
        Me.NS.Name = "NS"
        Me.NS.Size = New System.Drawing.Size(128, 30)
        Me.NS.TabIndex = 14
        Me.NS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PTime
        '
        Me.PTime.AutoEllipsis = True
        Me.PTime.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PTime.Location = New System.Drawing.Point(64, 21)
        Me.PTime.Name = "PTime"
        Me.PTime.Size = New System.Drawing.Size(46, 12)
        Me.PTime.TabIndex = 15
        Me.PTime.Text = "0초"
        Me.PTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Timer
        '
        Me.Timer.Interval = 1000
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(419, 69)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(103, 27)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "복호화"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "암호화된 텍스트 파일(*.tet)|*.tet|텍스트 파일(*.txt)|*.txt|모든 파일(*.*)|*.*"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "열수있는 파일(*.tet ; *.txt)|*.tet;*.txt|암호화된 텍스트 파일(*.tet)|*.tet|텍스트문서" & _
            "(*.txt)|*.txt|모든 파일(*.*)|*.*"
        '
        'Txt_RPass
        '
        Me.Txt_RPass.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Txt_RPass.Location = New System.Drawing.Point(8, 41)
        Me.Txt_RPass.Margin = New System.Windows.Forms.Padding(0)
        Me.Txt_RPass.MaxLength = 20
        Me.Txt_RPass.Name = "Txt_RPass"
        Me.Txt_RPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Txt_RPass.Size = New System.Drawing.Size(129, 21)
        Me.Txt_RPass.TabIndex = 3
        '
        'ATime
        '
        Me.ATime.AutoEllipsis = True
        Me.ATime.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ATime.Location = New System.Drawing.Point(66, 45)
        Me.ATime.Name = "ATime"
        Me.ATime.Size = New System.Drawing.Size(44, 12)
        Me.ATime.TabIndex = 18
        Me.ATime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PTLable
        '
        Me.PTLable.AutoSize = True
        Me.PTLable.Location = New System.Drawing.Point(2, 21)
        Me.PTLable.Name = "PTLable"
        Me.PTLable.Size = New System.Drawing.Size(65, 12)
        Me.PTLable.TabIndex = 19
        Me.PTLable.Text = "경과 시간 :"
        '
        'ATLable
        '
        Me.ATLable.AutoSize = True
        Me.ATLable.Location = New System.Drawing.Point(2, 45)
        Me.ATLable.Name = "ATLable"
        Me.ATLable.Size = New System.Drawing.Size(65, 12)
        Me.ATLable.TabIndex = 20
        Me.ATLable.Text = "완료 시간 :"
        '
        'TGroup
        '
        Me.TGroup.Controls.Add(Me.PTLable)
        Me.TGroup.Controls.Add(Me.ATime)
        Me.TGroup.Controls.Add(Me.ATLable)
        Me.TGroup.Controls.Add(Me.PTime)
        Me.TGroup.Location = New System.Drawing.Point(5, 27)
        Me.TGroup.Name = "TGroup"
        Me.TGroup.Size = New System.Drawing.Size(116, 69)
        Me.TGroup.TabIndex = 21
        Me.TGroup.TabStop = False
        Me.TGroup.Text = "시간"
        '
        'PGroup
        '
        Me.PGroup.Controls.Add(Me.Txt_RPass)
        Me.PGroup.Controls.Add(Me.Txt_Pass)
        Me.PGroup.Location = New System.Drawing.Point(535, 27)
        Me.PGroup.Name = "PGroup"
        Me.PGroup.Size = New System.Drawing.Size(146, 69)
        Me.PGroup.TabIndex = 22
        Me.PGroup.TabStop = False
        Me.PGroup.Text = "비밀번호"
        '
        'NSMemory
        '
        Me.NSMemory.AutoSize = True
        Me.NSMemory.Location = New System.Drawing.Point(7, 50)
        Me.NSMemory.Name = "NSMemory"
        Me.NSMemory.Size = New System.Drawing.Size(69, 12)
        Me.NSMemory.TabIndex = 23
        Me.NSMemory.Text = "NSMemory"
        '
        'NSOs
        '
        Me.NSOs.Location = New System.Drawing.Point(7, 16)
        Me.NSOs.Name = "NSOs"
        Me.NSOs.Size = New System.Drawing.Size(274, 12)
        Me.NSOs.TabIndex = 25
        Me.NSOs.Text = "NSOs"
        Me.NSOs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SGroup
        '
        Me.SGroup.Controls.Add(Me.NSAMemory)
        Me.SGroup.Controls.Add(Me.NSOs)
        Me.SGroup.Controls.Add(Me.NS)
        Me.SGroup.Controls.Add(Me.NSMemory)
        Me.SGroup.Location = New System.Drawing.Point(125, 27)
        Me.SGroup.Name = "SGroup"
        Me.SGroup.Size = New System.Drawing.Size(287, 68)
        Me.SGroup.TabIndex = 26
        Me.SGroup.TabStop = False
        Me.SGroup.Text = "상태"
        '
        'NSAMemory
        '
        Me.NSAMemory.AutoSize = True
        Me.NSAMemory.Location = New System.Drawing.Point(7, 32)
        Me.NSAMemory.Name = "NSAMemory"
        Me.NSAMemory.Size = New System.Drawing.Size(77, 12)
        Me.NSAMemory.TabIndex = 26
        Me.NSAMemory.Text = "NSAMemory"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 5000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(686, 535)
        Me.Controls.Add(Me.SGroup)
        Me.Controls.Add(Me.PGroup)
        Me.Controls.Add(Me.TGroup)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Chg_Count)
        Me.Controls.Add(Me.Org_Count)
        Me.Controls.Add(Me.Chg_Txt)
        Me.Controls.Add(Me.Org_Txt)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Text Encoder Ver.3"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TGroup.ResumeLayout(False)
        Me.TGroup.PerformLayout()
        Me.PGroup.ResumeLayout(False)
        Me.PGroup.PerformLayout()
        Me.SGroup.ResumeLayout(False)
        Me.SGroup.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 파일ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 열기ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 저장ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 편집ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 정보ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 새글ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Txt_Pass As System.Windows.Forms.TextBox
    Friend WithEvents 종료ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Chg_Txt As System.Windows.Forms.RichTextBox
    Friend WithEvents Org_Txt As System.Windows.Forms.RichTextBox
    Friend WithEvents 설정ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ANSIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnicodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 투명도ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BottomToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents TopToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents RightToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents LeftToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents ContentPanel As System.Windows.Forms.ToolStripContentPanel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Org_Count As System.Windows.Forms.Label
    Friend WithEvents Chg_Count As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents NS As System.Windows.Forms.Label
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PTime As System.Windows.Forms.Label
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Txt_RPass As System.Windows.Forms.TextBox
    Friend WithEvents ATime As System.Windows.Forms.Label
    Friend WithEvents PTLable As System.Windows.Forms.Label
    Friend WithEvents ATLable As System.Windows.Forms.Label
    Friend WithEvents TGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PGroup As System.Windows.Forms.GroupBox
    Friend WithEvents NSMemory As System.Windows.Forms.Label
    Friend WithEvents NSOs As System.Windows.Forms.Label
    Friend WithEvents SGroup As System.Windows.Forms.GroupBox
    Friend WithEvents NSAMemory As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents 변환텍스트복사ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 원본텍스트복사ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 도움말ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 버젼ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
