''' <summary>
''' Form that serves as a channel picker for a media control named player. Menu items end the
''' program, show SplashScreen1 or hand a web address to an external browser. Each channel button's
''' Click handler writes a caption into Label1 and assigns a fixed stream address to player.URL. The
''' handlers share only Label1, player and the Err field, so they need no call order, and each click
''' simply overwrites the previous caption and address. The sbs and ebs handlers are the exception:
''' they show a notice and leave the current caption and stream as they were.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Receives the result of the notice boxes in sbs_Click and ebs_Click. Those boxes carry only
    ''' an OK button, so the stored value is always OK.
    ''' </summary>
    Dim Err As MsgBoxResult
    ''' <summary>
    ''' End stops the whole process at once, so the form's FormClosing and FormClosed events are not
    ''' raised and any cleanup placed there would be skipped.
    ''' </summary>
    Private Sub 종료ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 종료ToolStripMenuItem.Click
        End
    End Sub

    Private Sub 프로그램정보ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 프로그램정보ToolStripMenuItem.Click
        ' Show opens the default instance modelessly and returns immediately, so this form stays
        ' usable while SplashScreen1 is visible.
        SplashScreen1.Show()
    End Sub

    Private Sub 제작자홈페이지ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 제작자홈페이지ToolStripMenuItem.Click
        ' Shell starts the executable at this fixed path with the address as its command-line
        ' argument, using the default minimized-with-focus window style. The returned process ID
        ' is discarded. If nothing exists at that path, Shell throws FileNotFoundException, which
        ' nothing here catches.
        Shell("C:\Program Files\Internet Explorer\iexplore.exe http://homepage.example")
    End Sub

    ''' <summary>
    ''' Every channel handler follows this pattern: caption first, then address. Because the caption
    ''' is set before the URL, it changes even if assigning the address raises an error. When adding
    ''' a channel, keep its caption and address in one handler so they cannot drift apart.
    ''' </summary>
    Private Sub kbs1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kbs1.Click
        Label1.Text = "현재 채널 : KBS1"
        player.URL = "mms://kbsilive.ktics.co.kr/kbsilive1m1"
    End Sub

    Private Sub kbs2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kbs2.Click
        Label1.Text = "현재 채널 : KBS2"
        player.URL = "mms://kbsilive.ktics.co.kr/kbsilive1m2"
    End Sub

    Private Sub mbc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mbc.Click
        Label1.Text = "현재 채널 : MBC"
        player.URL = "rtsp://onair.usmbc.co.kr/TV"
    End Sub

    Private Sub sbs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sbs.Click
        ' vbExclamation sets only the icon, so the box gets the default OK button. Nothing here
        ' touches Label1 or player, so whatever channel was playing continues and the caption
        ' still names it.
        Err = MsgBox("죄송합니다. 현재 SBS는 준비 중에 있습니다.", vbExclamation, "오류")
    End Sub

    Private Sub ebs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ebs.Click
        Err = MsgBox("죄송합니다. 현재 EBS는 준비 중에 있습니다.", vbExclamation, "오류")
    End Sub

    Private Sub mnet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnet.Click
        Label1.Text = "현재 채널 : Mnet 음악방송"
        ' Addresses use mms, rtsp and plain http schemes side by side, so whether a channel plays
        ' depends on which schemes player accepts.
        player.URL = "http://220.90.206.157/mnetbW5ldG9uCg"
    End Sub

    Private Sub sony_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sony.Click
        Label1.Text = "현재 채널 : Sony Music"
        player.URL = "rtsp://morrich.gekimedia.net/MainStream500"
    End Sub

    Private Sub kmtv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kmtv.Click
        Label1.Text = "현재 채널 : KMTV 음악방송"
        player.URL = "http://220.90.206.157/kma210dm9uCg"
    End Sub

    Private Sub ytn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ytn.Click
        Label1.Text = "현재 채널 : YTN"
        player.URL = "http://61.247.210.109/ytn071030_200k"
    End Sub

    Private Sub color_tv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles color_tv.Click
        Label1.Text = "현재 채널 : 진보신당 칼라TV"
        player.URL = "mms://home2.cast.kr/livecast"
    End Sub

    Private Sub fox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fox.Click
        Label1.Text = "현재 채널 : Fox"
        player.URL = "rtsp://a1090.l1814050135.c18140.g.lm.akamaistream.net/D/1090/18140/v0001/reflector:50135"
    End Sub

    Private Sub sbs_love_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sbs_love.Click
        Label1.Text = "현재 채널 : SBS Love FM"
        ' The query string after the question mark is part of the address and goes to the server
        ' unchanged, so editing any character of it changes the request.
        player.URL = "mms://live.sbs.co.kr/am?TSjWvp2GAnahG1v60GjWTXOqDDHqBWv0O.VBog98nlkj0c3pUuj6Gev69WwhQed9xshfl3"
    End Sub

    Private Sub sbs_power_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sbs_power.Click
        Label1.Text = "현재 채널 : SBS Power FM"
        player.URL = "mms://live.sbs.co.kr/fm?TSZYrso+NF6MtPyAPeZYEUiU4bTVjl7tYWpGtPsgZ0bael0.QvZ4EEyAwLRM4iFD2hFsYY"
    End Sub

    Private Sub army_fm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles army_fm.Click
        Label1.Text = "현재 채널 : 국군FM"
        player.URL = "mms://128.134.37.102/onair"
    End Sub

    Private Sub mbc_fm_andong_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mbc_fm_andong.Click
        Label1.Text = "현재 채널 : MBC FM (안동)"
        player.URL = "http://andong.pusanweb.co.kr/fm"
    End Sub

    Private Sub cbc1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbc1.Click
        Label1.Text = "현재 채널 : CBC1"
        ' This address names an .asx playlist file rather than a stream, leaving player to read
        ' the playlist and open the entry it lists.
        player.URL = "http://www.cbc.ca/livemedia/cbcr1-toronto.asx"
    End Sub

    Private Sub cbc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbc2.Click
        Label1.Text = "현재 채널 : CBC2"
        player.URL = "http://www.cbc.ca/livemedia/cbcr2-toronto.asx"
    End Sub

    Private Sub aring_fm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aring_fm.Click
        Label1.Text = "현재 채널 : 아리랑FM"
        player.URL = "http://www.arirang.co.kr/Radio/live_radio.asx"
    End Sub

    Private Sub bbn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bbn.Click
        Label1.Text = "현재 채널 : BBN"
        player.URL = "http://www.bbnradio.org/japanese/japaneseaudio.asx"
    End Sub

    Private Sub bbn_kor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bbn_kor.Click
        Label1.Text = "현재 채널 : BBN (한국어)"
        player.URL = "http://www.bbnradio.org/korean/koreanaudio.asx"
    End Sub

    Private Sub keukdong_fm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles keukdong_fm.Click
        Label1.Text = "현재 채널 : 극동방송 서울"
        player.URL = "mms://live.febc.or.kr/LiveFm"
    End Sub

    Private Sub nhk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nhk.Click
        Label1.Text = "현재 채널 : NHK"
        player.URL = "http://www.nhk.or.jp/rj/asx/rjwmt56.asx"
    End Sub

    Private Sub homihomi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles homihomi.Click
        Label1.Text = "현재 채널 : 호미호미카페"
        ' This and the following handlers point at a bare host with no path, so the server decides
        ' what content the root address returns.
        player.URL = "http://homi.saycast.com"
    End Sub

    Private Sub mukul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mukul.Click
        Label1.Text = "현재 채널 : 뮤클캐스트"
        player.URL = "http://mukul.saycast.com"
    End Sub

    Private Sub myth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myth.Click
        Label1.Text = "현재 채널 : MytH신화방송국"
        player.URL = "http://myth.saycast.com"
    End Sub

    Private Sub gongshin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gongshin.Click
        Label1.Text = "현재 채널 : 공신방송국"
        player.URL = "http://gongshin.saycast.com"
    End Sub

    Private Sub musicfm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles musicfm.Click
        Label1.Text = "현재 채널 : MusicFM"
        player.URL = "http://musicfm.saycast.com"
    End Sub

    Private Sub kccast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kccast.Click
        Label1.Text = "현재 채널 : KcCasT"
        player.URL = "http://kc.saycast.com"
    End Sub

    Private Sub lamp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lamp.Click
        Label1.Text = "현재 채널 : 사랑의가로등"
        player.URL = "http://lamp.saycast.com"
    End Sub

    Private Sub favorite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles favorite.Click
        Label1.Text = "현재 채널 : 즐겨찾기"
        ' The caption text is fixed here and does not reflect what the server at this address
        ' actually streams.
        player.URL = "http://favorite-station.example"
    End Sub

    Private Sub sky_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sky.Click
        Label1.Text = "현재 채널 : 하늘호수방송국"
        player.URL = "http://24sky.saycast.com"
    End Sub

    Private Sub rest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rest.Click
        Label1.Text = "현재 채널 : RestCast"
        player.URL = "http://Rest.saycast.com"
    End Sub

    ''' <summary>
    ''' Caption and host name differ here, so the label cannot be derived from the address, and both
    ''' must be edited together.
    ''' </summary>
    Private Sub jukeon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jukeon.Click
        Label1.Text = "현재 채널 : 쥬크온FM"
        player.URL = "http://main.saycast.com"
    End Sub
End Class
