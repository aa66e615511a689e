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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.player = New AxWMPLib.AxWindowsMediaPlayer()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.fox = New System.Windows.Forms.Button()
        Me.color_tv = New System.Windows.Forms.Button()
        Me.ytn = New System.Windows.Forms.Button()
        Me.kmtv = New System.Windows.Forms.Button()
        Me.sony = New System.Windows.Forms.Button()
        Me.mnet = New System.Windows.Forms.Button()
        Me.ebs = New System.Windows.Forms.Button()
        Me.sbs = New System.Windows.Forms.Button()
        Me.mbc = New System.Windows.Forms.Button()
        Me.kbs2 = New System.Windows.Forms.Button()
        Me.kbs1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.nhk = New System.Windows.Forms.Button()
        Me.keukdong_fm = New System.Windows.Forms.Button()
        Me.bbn_kor = New System.Windows.Forms.Button()
        Me.bbn = New System.Windows.Forms.Button()
        Me.aring_fm = New System.Windows.Forms.Button()
        Me.cbc2 = New System.Windows.Forms.Button()
        Me.cbc1 = New System.Windows.Forms.Button()
        Me.mbc_fm_andong = New System.Windows.Forms.Button()
        Me.army_fm = New System.Windows.Forms.Button()
        Me.sbs_power = New System.Windows.Forms.Button()
        Me.sbs_love = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rest = New System.Windows.Forms.Button()
        Me.jukeon = New System.Windows.Forms.Button()
        Me.sky = New System.Windows.Forms.Button()
        Me.favorite = New System.Windows.Forms.Button()
        Me.lamp = New System.Windows.Forms.Button()
        Me.kccast = New System.Windows.Forms.Button()
        Me.musicfm = New System.Windows.Forms.Button()
        Me.gongshin = New System.Windows.Forms.Button()
        Me.myth = New System.Windows.Forms.Button()
        Me.mukul = New System.Windows.Forms.Button()
        Me.homihomi = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.파일ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.종료ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.도움말ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.프로그램정보ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.제작자홈페이지ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.player, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'player
        '
        Me.player.Enabled = True
        Me.player.Location = New System.Drawing.Point(276, 45)
        Me.player.Name = "player"
        Me.player.OcxState = CType(resources.GetObject("player.OcxState"), System.Windows.Forms.AxHost.State)
        Me.player.Size = New System.Drawing.Size(497, 469)
        Me.player.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.fox)
        Me.GroupBox1.Controls.Add(Me.color_tv)
        Me.GroupBox1.Controls.Add(Me.ytn)
        Me.GroupBox1.Controls.Add(Me.kmtv)
        Me.GroupBox1.Controls.Add(Me.sony)
        Me.GroupBox1.Controls.Add(Me.mnet)
        Me.GroupBox1.Controls.Add(Me.ebs)
        Me.GroupBox1.Controls.Add(Me.sbs)
        Me.GroupBox1.Controls.Add(Me.mbc)
        Me.GroupBox1.Controls.Add(Me.kbs2)
        Me.GroupBox1.Controls.Add(Me.kbs1)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(124, 307)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "TV"
        '
        'fox
        '
        Me.fox.Location = New System.Drawing.Point(8, 275)
        Me.fox.Name = "fox"
        Me.fox.Size = New System.Drawing.Size(107, 20)
        Me.fox.TabIndex = 0
        Me.fox.Text = "Fox"
        Me.fox.UseVisualStyleBackColor = True
        '
        'color_tv
        '
        Me.color_tv.Location = New System.Drawing.Point(8, 249)
        Me.color_tv.Name = "color_tv"
        Me.color_tv.Size = New System.Drawing.Size(107, 20)
        Me.color_tv.TabIndex = 0
        Me.color_tv.Text = "진보신당 칼라TV"
        Me.color_tv.UseVisualStyleBackColor = True
        '
        'ytn
        '
        Me.ytn.Location = New System.Drawing.Point(8, 223)
        Me.ytn.Name = "ytn"
        Me.ytn.Size = New System.Drawing.Size(107, 20)
        Me.ytn.TabIndex = 0
        Me.ytn.Text = "YTN"
        Me.ytn.UseVisualStyleBackColor = True
        '
        'kmtv
        '
        Me.kmtv.Location = New System.Drawing.Point(8, 197)
        Me.kmtv.Name = "kmtv"
        Me.kmtv.Size = New System.Drawing.Size(107, 20)
        Me.kmtv.TabIndex = 0
        Me.kmtv.Text = "KMTV 음악방송"
        Me.kmtv.UseVisualStyleBackColor = True
        '
        'sony
        '
        Me.sony.Location = New System.Drawing.Point(8, 171)
        Me.sony.Name = "sony"
        Me.sony.Size = New System.Drawing.Size(107, 20)
        Me.sony.TabIndex = 0
        Me.sony.Text = "Sony Music"
        Me.sony.UseVisualStyleBackColor = True
        '
        'mnet
        '
        Me.mnet.Location = New System.Drawing.Point(8, 145)
        Me.mnet.Name = "mnet"
        Me.mnet.Size = New System.Drawing.Size(107, 20)
        Me.mnet.TabIndex = 0
        Me.mnet.Text = "Mnet 음악방송"
        Me.mnet.UseVisualStyleBackColor = True
        '
        'ebs
        '
        Me.ebs.Location = New System.Drawing.Point(8, 119)
        Me.ebs.Name = "ebs"
        Me.ebs.Size = New System.Drawing.Size(107, 20)
        Me.ebs.TabIndex = 0
        Me.ebs.Text = "EBS"
        Me.ebs.UseVisualStyleBackColor = True
        '
        'sbs
        '
        Me.sbs.Location = New System.Drawing.Point(8, 93)
        Me.sbs.Name = "sbs"
        Me.sbs.Size = New System.Drawing.Size(107, 20)
        Me.sbs.TabIndex = 0
        Me.sbs.Text = "SBS"
        Me.sbs.UseVisualStyleBackColor = True
        '
        'mbc
        '
        Me.mbc.Location = New System.Drawing.Point(8, 67)
        Me.mbc.Name = "mbc"
        Me.mbc.Size = New System.Drawing.Size(107, 20)
        Me.mbc.TabIndex = 0
        Me.mbc.Text = "MBC"
        Me.mbc.UseVisualStyleBackColor = True
        '
        'kbs2
        '
        Me.kbs2.Location = New System.Drawing.Point(8, 41)
        Me.kbs2.Name = "kbs2"
        Me.kbs2.Size = New System.Drawing.Size(107, 20)
        Me.kbs2.TabIndex = 0
        Me.kbs2.Text = "KBS2"
        Me.kbs2.UseVisualStyleBackColor = True
        '
        'kbs1
        '
        Me.kbs1.Location = New System.Drawing.Point(8, 15)
        Me.kbs1.Name = "kbs1"
        Me.kbs1.Size = New System.Drawing.Size(107, 20)
        Me.kbs1.TabIndex = 0
        Me.kbs1.Text = "KBS1"
        Me.kbs1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.nhk)
        Me.GroupBox2.Controls.Add(Me.keukdong_fm)
        Me.GroupBox2.Controls.Add(Me.bbn_kor)
        Me.GroupBox2.Controls.Add(Me.bbn)
        Me.GroupBox2.Controls.Add(Me.aring_fm)
        Me.GroupBox2.Controls.Add(Me.cbc2)
        Me.GroupBox2.Controls.Add(Me.cbc1)
        Me.GroupBox2.Controls.Add(Me.mbc_fm_andong)
        Me.GroupBox2.Controls.Add(Me.army_fm)
        Me.GroupBox2.Controls.Add(Me.sbs_power)
        Me.GroupBox2.Controls.Add(Me.sbs_love)
        Me.GroupBox2.Location = New System.Drawing.Point(144, 27)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(124, 307)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "라디오"
        '
        'nhk
        '
        Me.nhk.Location = New System.Drawing.Point(8, 275)
        Me.nhk.Name = "nhk"
        Me.nhk.Size = New System.Drawing.Size(107, 20)
        Me.nhk.TabIndex = 0
        Me.nhk.Text = "NHK"
        Me.nhk.UseVisualStyleBackColor = True
        '
        'keukdong_fm
        '
        Me.keukdong_fm.Location = New System.Drawing.Point(8, 249)
        Me.keukdong_fm.Name = "keukdong_fm"
        Me.keukdong_fm.Size = New System.Drawing.Size(107, 20)
        Me.keukdong_fm.TabIndex = 0
        Me.keukdong_fm.Text = "극동방송 서울"
        Me.keukdong_fm.UseVisualStyleBackColor = True
        '
        'bbn_kor
        '
        Me.bbn_kor.Location = New System.Drawing.Point(8, 223)
        Me.bbn_kor.Name = "bbn_kor"
        Me.bbn_kor.Size = New System.Drawing.Size(107, 20)
        Me.bbn_kor.TabIndex = 0
        Me.bbn_kor.Text = "BBN (한국어)"
        Me.bbn_kor.UseVisualStyleBackColor = True
        '
        'bbn
        '
        Me.bbn.Location = New System.Drawing.Point(8, 197)
        Me.bbn.Name = "bbn"
        Me.bbn.Size = New System.Drawing.Size(107, 20)
        Me.bbn.TabIndex = 0
        Me.bbn.Text = "BBN"
        Me.bbn.UseVisualStyleBackColor = True
        '
        'aring_fm
        '
        Me.aring_fm.Location = New System.Drawing.Point(8, 171)
        Me.aring_fm.Name = "aring_fm"
        Me.aring_fm.Size = New System.Drawing.Size(107, 20)
        Me.aring_fm.TabIndex = 0
        Me.aring_fm.Text = "아리랑FM"
        Me.aring_fm.UseVisualStyleBackColor = True
        '
        'cbc2
        '
        Me.cbc2.Location = New System.Drawing.Point(8, 145)
        Me.cbc2.Name = "cbc2"
        Me.cbc2.Size = New System.Drawing.Size(107, 20)
        Me.cbc2.TabIndex = 0
        Me.cbc2.Text = "CBC2"
        Me.cbc2.UseVisualStyleBackColor = True
        '
        'cbc1
        '
        Me.cbc1.Location = New System.Drawing.Point(8, 119)
        Me.cbc1.Name = "cbc1"
        Me.cbc1.Size = New System.Drawing.Size(107, 20)
        Me.cbc1.TabIndex = 0
        Me.cbc1.Text = "CBC1"
        Me.cbc1.UseVisualStyleBackColor = True
        '
        'mbc_fm_andong
        '
        Me.mbc_fm_andong.Location = New System.Drawing.Point(8, 93)
        Me.mbc_fm_andong.Name = "mbc_fm_andong"
        Me.mbc_fm_andong.Size = New System.Drawing.Size(107, 20)
        Me.mbc_fm_andong.TabIndex = 0
        Me.mbc_fm_andong.Text = "MBC FM (안동)"
        Me.mbc_fm_andong.UseVisualStyleBackColor = True
        '
        'army_fm
        '
        Me.army_fm.Location = New System.Drawing.Point(8, 67)
        Me.army_fm.Name = "army_fm"
        Me.army_fm.Size = New System.Drawing.Size(107, 20)
        Me.army_fm.TabIndex = 0
        Me.army_fm.Text = "국군FM"
        Me.army_fm.UseVisualStyleBackColor = True
        '
        'sbs_power
        '
        Me.sbs_power.Location = New System.Drawing.Point(8, 41)
        Me.sbs_power.Name = "sbs_power"
        Me.sbs_power.Size = New System.Drawing.Size(107, 20)
        Me.sbs_power.TabIndex = 0
        Me.sbs_power.Text = "SBS Power FM"
        Me.sbs_power.UseVisualStyleBackColor = True
        '
        'sbs_love
        '
        Me.sbs_love.Location = New System.Drawing.Point(8, 15)
        Me.sbs_love.Name = "sbs_love"
        Me.sbs_love.Size = New System.Drawing.Size(107, 20)
        Me.sbs_love.TabIndex = 0
        Me.sbs_love.Text = "SBS Love FM"
        Me.sbs_love.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rest)
        Me.GroupBox3.Controls.Add(Me.jukeon)
        Me.GroupBox3.Controls.Add(Me.sky)
        Me.GroupBox3.Controls.Add(Me.favorite)
        Me.GroupBox3.Controls.Add(Me.lamp)
        Me.GroupBox3.Controls.Add(Me.kccast)
        Me.GroupBox3.Controls.Add(Me.musicfm)
        Me.GroupBox3.Controls.Add(Me.gongshin)
        Me.GroupBox3.Controls.Add(Me.myth)
        Me.GroupBox3.Controls.Add(Me.mukul)
        Me.GroupBox3.Controls.Add(Me.homihomi)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 340)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(256, 183)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "음악방송"
        '
        'rest
        '
        Me.rest.Location = New System.Drawing.Point(138, 124)
        Me.rest.Name = "rest"
        Me.rest.Size = New System.Drawing.Size(107, 20)
        Me.rest.TabIndex = 0
        Me.rest.Text = "RestCast"
        Me.rest.UseVisualStyleBackColor = True
        '
        'jukeon
        '
        Me.jukeon.Location = New System.Drawing.Point(8, 150)
        Me.jukeon.Name = "jukeon"
        Me.jukeon.Size = New System.Drawing.Size(107, 20)
        Me.jukeon.TabIndex = 0
        Me.jukeon.Text = "쥬크온FM"
        Me.jukeon.UseVisualStyleBackColor = True
        '
        'sky
        '
        Me.sky.Location = New System.Drawing.Point(8, 124)
        Me.sky.Name = "sky"
        Me.sky.Size = New System.Drawing.Size(107, 20)
        Me.sky.TabIndex = 0
        Me.sky.Text = "하늘호수방송국"
        Me.sky.UseVisualStyleBackColor = True
        '
        'favorite
        '
        Me.favorite.Location = New System.Drawing.Point(138, 98)
        Me.favorite.Name = "favorite"
        Me.favorite.Size = New System.Drawing.Size(107, 20)
        Me.favorite.TabIndex = 0
        Me.favorite.Text = "즐겨찾기"
        Me.favorite.UseVisualStyleBackColor = True
        '
        'lamp
        '
        Me.lamp.Location = New System.Drawing.Point(8, 98)
        Me.lamp.Name = "lamp"
        Me.lamp.Size = New System.Drawing.Size(107, 20)
        Me.lamp.TabIndex = 0
        Me.lamp.Text = "사랑의가로등"
        Me.lamp.UseVisualStyleBackColor = True
        '
        'kccast
        '
        Me.kccast.Location = New System.Drawing.Point(138, 72)
        Me.kccast.Name = "kccast"
        Me.kccast.Size = New System.Drawing.Size(107, 20)
        Me.kccast.TabIndex = 0
        Me.kccast.Text = "KcCast"
        Me.kccast.UseVisualStyleBackColor = True
        '
        'musicfm
        '
        Me.musicfm.Location = New System.Drawing.Point(8, 72)
        Me.musicfm.Name = "musicfm"
        Me.musicfm.Size = New System.Drawing.Size(107, 20)
        Me.musicfm.TabIndex = 0
        Me.musicfm.Text = "MusicFM"
        Me.musicfm.UseVisualStyleBackColor = True
        '
        'gongshin
        '
        Me.gongshin.Location = New System.Drawing.Point(138, 46)
        Me.gongshin.Name = "gongshin"
        Me.gongshin.Size = New System.Drawing.Size(107, 20)
        Me.gongshin.TabIndex = 0
        Me.gongshin.Text = "공신방송국"
        Me.gongshin.UseVisualStyleBackColor = True
        '
        'myth
        '
        Me.myth.Location = New System.Drawing.Point(8, 46)
        Me.myth.Name = "myth"
        Me.myth.Size = New System.Drawing.Size(107, 20)
        Me.myth.TabIndex = 0
        Me.myth.Text = "MytH신화방송국"
        Me.myth.UseVisualStyleBackColor = True
        '
        'mukul
        '
        Me.mukul.Location = New System.Drawing.Point(138, 20)
        Me.mukul.Name = "mukul"
        Me.mukul.Size = New System.Drawing.Size(107, 20)
        Me.mukul.TabIndex = 0
        Me.mukul.Text = "뮤클캐스트"
        Me.mukul.UseVisualStyleBackColor = True
        '
        'homihomi
        '
        Me.homihomi.Location = New System.Drawing.Point(8, 20)
        Me.homihomi.Name = "homihomi"
        Me.homihomi.Size = New System.Drawing.Size(107, 20)
        Me.homihomi.TabIndex = 0
        Me.homihomi.Text = "호미호미카페"
        Me.homihomi.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.파일ToolStripMenuItem, Me.도움말ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(785, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '파일ToolStripMenuItem
        '
        Me.파일ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.종료ToolStripMenuItem})
        Me.파일ToolStripMenuItem.Name = "파일ToolStripMenuItem"
        Me.파일ToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.파일ToolStripMenuItem.Text = "파일"
        '
        '종료ToolStripMenuItem
        '
        Me.종료ToolStripMenuItem.Name = "종료ToolStripMenuItem"
        Me.종료ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.종료ToolStripMenuItem.Text = "종료"
        '
        '도움말ToolStripMenuItem
        '
        Me.도움말ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.프로그램정보ToolStripMenuItem, Me.제작자홈페이지ToolStripMenuItem})
        Me.도움말ToolStripMenuItem.Name = "도움말ToolStripMenuItem"
        Me.도움말ToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.도움말ToolStripMenuItem.Text = "도움말"
        '
        '프로그램정보ToolStripMenuItem
        '
        Me.프로그램정보ToolStripMenuItem.Name = "프로그램정보ToolStripMenuItem"
        Me.프로그램정보ToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.프로그램정보ToolStripMenuItem.Text = "프로그램 정보"
        '
        '제작자홈페이지ToolStripMenuItem
        '
        Me.제작자홈페이지ToolStripMenuItem.Name = "제작자홈페이지ToolStripMenuItem"
        Me.제작자홈페이지ToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.제작자홈페이지ToolStripMenuItem.Text = "제작자 홈페이지"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(277, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 12)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "현재 채널 : 채널을 선택하세요!"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 526)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(339, 12)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "이 프로그램은 1024X768 해상도 이상에 최적화 되어 있습니다."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 538)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(542, 12)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "재생이 안되는 방송국이나, 새로 추가하고 싶은 방송국은 contact@mail.example으로 메일 보내주세요."
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(785, 554)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.player)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(793, 588)
        Me.MinimumSize = New System.Drawing.Size(793, 588)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "독도TV 2008 Version 0.1 Beta"
        CType(Me.player, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents player As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 파일ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 종료ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 도움말ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 프로그램정보ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents kbs1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents kbs2 As System.Windows.Forms.Button
    Friend WithEvents 제작자홈페이지ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ebs As System.Windows.Forms.Button
    Friend WithEvents sbs As System.Windows.Forms.Button
    Friend WithEvents mbc As System.Windows.Forms.Button
    Friend WithEvents ytn As System.Windows.Forms.Button
    Friend WithEvents kmtv As System.Windows.Forms.Button
    Friend WithEvents sony As System.Windows.Forms.Button
    Friend WithEvents mnet As System.Windows.Forms.Button
    Friend WithEvents fox As System.Windows.Forms.Button
    Friend WithEvents color_tv As System.Windows.Forms.Button
    Friend WithEvents sbs_love As System.Windows.Forms.Button
    Friend WithEvents cbc2 As System.Windows.Forms.Button
    Friend WithEvents cbc1 As System.Windows.Forms.Button
    Friend WithEvents mbc_fm_andong As System.Windows.Forms.Button
    Friend WithEvents army_fm As System.Windows.Forms.Button
    Friend WithEvents sbs_power As System.Windows.Forms.Button
    Friend WithEvents nhk As System.Windows.Forms.Button
    Friend WithEvents keukdong_fm As System.Windows.Forms.Button
    Friend WithEvents bbn_kor As System.Windows.Forms.Button
    Friend WithEvents bbn As System.Windows.Forms.Button
    Friend WithEvents aring_fm As System.Windows.Forms.Button
    Friend WithEvents homihomi As System.Windows.Forms.Button
    Friend WithEvents lamp As System.Windows.Forms.Button
    Friend WithEvents kccast As System.Windows.Forms.Button
    Friend WithEvents musicfm As System.Windows.Forms.Button
    Friend WithEvents gongshin As System.Windows.Forms.Button
    Friend WithEvents myth As System.Windows.Forms.Button
    Friend WithEvents mukul As System.Windows.Forms.Button
    Friend WithEvents rest As System.Windows.Forms.Button
    Friend WithEvents sky As System.Windows.Forms.Button
    Friend WithEvents favorite As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents jukeon As System.Windows.Forms.Button

End Class
