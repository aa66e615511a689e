<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Form1 as the program makes it, clicked in this process.</summary>
Public Class Form1Tests
    ''' <summary>Shows a new Form1 to the test, then disposes of it and takes it off the screen.</summary>
    Private Shared Sub WithShownForm(test As Action(Of Form1))
        ' The Finally pumps pending window messages even when the test fails, so the disposed form
        ' is really gone before the next test; tests run one at a time because they share this
        ' message loop and Application.OpenForms.
        Try
            Using form As New Form1()
                ' Showing the form creates its handle, so clicks and modal boxes behave as they
                ' would on screen.
                form.Show()
                test(form)
            End Using
        Finally
            Application.DoEvents()
        End Try
    End Sub

    <Fact>
    Public Sub EachChannelWithAStreamNamesItselfAndHandsANewAddressToThePlayer()
        WithShownForm(
            Sub(form)
                Assert.Equal("현재 채널 : 채널을 선택하세요!", form.Label1.Text)
                ' The list starts with the player's address before any click, so the first channel
                ' must also change it; that seed is the 1 in the count checked below.
                Dim addresses As New List(Of String) From {form.player.URL}
                For Each group In {form.GroupBox1, form.GroupBox2, form.GroupBox3}
                    For Each channel As Button In group.Controls
                        ' sbs and ebs are skipped because they raise a modal box instead of
                        ' switching; the next test covers them.
                        If channel Is form.sbs OrElse channel Is form.ebs Then Continue For
                        channel.PerformClick()
                        ' The label's name differs from the button's only in case, as KcCasT does.
                        Assert.Equal("현재 채널 : " & channel.Text, form.Label1.Text, ignoreCase:=True)
                        ' Every address must differ from all earlier ones, so two channels sharing
                        ' one stream fail here.
                        Assert.DoesNotContain(form.player.URL, addresses)
                        addresses.Add(form.player.URL)
                    Next
                Next
                ' 1 is the starting address and 31 the channels clicked across the three groups,
                ' sbs and ebs left out.
                Assert.Equal(1 + 31, addresses.Count)
                ' One known channel is clicked again to pin an exact address, not just a new one.
                form.kbs1.PerformClick()
                Assert.Equal("mms://kbsilive.ktics.co.kr/kbsilive1m1", form.player.URL)
            End Sub)
    End Sub

    <Fact>
    Public Sub SbsAndEbsWarnAndKeepThePreviousChannel()
        WithShownForm(
            Sub(form)
                form.kbs1.PerformClick()
                For Each channel In {form.sbs, form.ebs}
                    Dim title As String = Nothing, message As String = Nothing
                    ' The click blocks inside the message box's modal loop; a timer on this thread
                    ' still ticks inside that loop, so it can read and close the box and let
                    ' PerformClick return.
                    Using answer As New Timer With {.Interval = 100}
                        AddHandler answer.Tick,
                            Sub()
                                ' Until the modal box exists, the tick returns and tries again 100
                                ' ms later.
                                Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(open) open.Modal)
                                If box Is Nothing Then Return
                                title = box.Text
                                ' The box's message is read by reflection from the non-public
                                ' field msgbox_text, as no public member exposes it.
                                message = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                box.Close()
                            End Sub
                        answer.Start()
                        channel.PerformClick()
                    End Using
                    Assert.Equal("오류", title)
                    Assert.Equal("죄송합니다. 현재 " & channel.Text & "는 준비 중에 있습니다.", message)
                    ' The label and address still holding KBS1 values show that the click changed
                    ' nothing.
                    Assert.Equal("현재 채널 : KBS1", form.Label1.Text)
                    Assert.Equal("mms://kbsilive.ktics.co.kr/kbsilive1m1", form.player.URL)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutMenuShowsTheAboutWindowAgainAfterClose()
        WithShownForm(
            Sub(form)
                form.프로그램정보ToolStripMenuItem.PerformClick()
                ' Single fails if a second about window was opened.
                Dim about = Application.OpenForms.OfType(Of SplashScreen1)().Single()
                Assert.True(about.Visible)
                Assert.Equal({"독도TV 2008", "0.1", "가람소프트", "Close"},
                             {about.ApplicationTitle.Text, about.Version.Text, about.Copyright.Text, about.Button1.Text})
                about.Button1.PerformClick()
                ' Close hides the window instead of disposing of it, so the next menu click shows
                ' the same instance again.
                Assert.False(about.Visible)
                form.프로그램정보ToolStripMenuItem.PerformClick()
                Assert.True(about.Visible)
                about.Button1.PerformClick()
            End Sub)
    End Sub
End Class
