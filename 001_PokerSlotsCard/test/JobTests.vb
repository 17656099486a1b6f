Imports System.Reflection

''' <summary>One test a job of ../shared/JOBS.md, through Form1 as Main creates it.</summary>
Public Class JobTests
    ''' <summary>
    ''' The host name is the text after "Your dealer is" on a dealer line, and the Carol line before
    ''' it must be passed over.
    ''' </summary>
    Friend Const Room As String = "Carol: hi all" & vbCrLf & "Dealer: Your dealer is Dealer" & vbCrLf
    ''' <summary>
    ''' Register puts the number after "Amount of credits you get:" into TB_Points, which is 500
    ''' here; the tests trim it, so padding is allowed.
    ''' </summary>
    Friend Const Credits As String = "Dealer: The pokermachine is programmed for free games! Click 'Free Game' to activate your Free-Game-Mode! Amount of credits you get: 500"
    ''' <summary>
    ''' Twelve colon-separated values fill PayOut1 to PayOut12 in order: PayOut1 gets 1000, PayOut11
    ''' gets 2 and PayOut12 gets 1.
    ''' </summary>
    Friend Const Payouts12 As String = "Dealer: Payouts:1000:500:250:100:50:25:15:10:5:3:2:1"
    ''' <summary>
    ''' After FIRST: come five codes of five characters each, 25 characters in all. Each code picks
    ''' the SpinIcons entry with that index for its reel, and the amount after the dollar sign
    ''' becomes the credits, 1490.
    ''' </summary>
    Friend Const First As String = "ESP from Dealer: FIRST:   17   05   00   40   52: $1490"
    ''' <summary>
    ''' This line has the same layout as First. Because it comes later in the transcript, it counts
    ''' as newer than the First line.
    ''' </summary>
    Friend Const Final As String = "ESP from Dealer: FINAL:   01   14   27   40   13: $1600"

    ''' <summary>A card registered with the host Dealer.</summary>
    Friend Shared Function Registered(Optional buttons As String = "") As Form1
        ' The transcript ends with a line feed and Bob is the last avatar listed. Registering
        ' appends a fourth transcript line.
        Dim card = ChatRoom.Open(Room & Credits & vbCrLf, "Alice,Bob", buttons)
        card.Button_Register.PerformClick()
        Return card
    End Function

    <Fact>
    Public Sub StartOpensSmallWithWindowSelectInFrontAndFillsTheArrays()
        Using card = ChatRoom.Open("", "Alice,Bob")
            Assert.EndsWith(" v1.01", card.Text)
            Assert.Equal(card.GB_SmallSize.Size, card.Size)
            ' Child index 0 is the front of the z-order, so the window-select group covers the
            ' card at start-up.
            Assert.Equal(0, card.Controls.GetChildIndex(card.GB_WindowSelect))
            Assert.Equal("1st Avie Logged in - Alice", card.TextBox11.Text.Trim())
            ' SpinIcons and Payouts are private arrays, so they are read by reflection. An index
            ' equals the number in the control's name: 52 gives PictureBox52 and 12 gives
            ' PayOut12.
            Dim icons = CType(GetType(Form1).GetField("SpinIcons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(card), PictureBox())
            Dim payouts = CType(GetType(Form1).GetField("Payouts", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(card), Label())
            Assert.Same(card.PictureBox00, icons(0))
            Assert.Same(card.PictureBox52, icons(52))
            Assert.Same(card.PayOut12, payouts(12))
        End Using
    End Sub

    <Fact>
    Public Sub WindowSelectListsAvatarsAndPicksTheSpeaker()
        Using card = ChatRoom.Open("", "Alice,Bob")
            ' The refresh button rereads the avatar list. With three names the third slot fills,
            ' and the fourth slot stays empty with its radio button disabled.
            Environment.SetEnvironmentVariable("VZ_AVATARS", "Alice,Bob,Dave")
            card.Button_dapiRefresh.PerformClick()
            Assert.Equal("3rd Avie Logged in - Dave", card.TextBox13.Text.Trim())
            Assert.Equal("", card.TextBox14.Text)
            Assert.True(card.RadioButton3.Enabled)
            Assert.False(card.RadioButton4.Enabled)
            ' With RadioButton6 checked, the speaker is the last avatar listed, Dave, as the first
            ' WTG line shows. RadioButton1 then switches the speaker to Alice.
            Assert.True(card.RadioButton6.Checked)
            card.Button_WTG.PerformClick()
            card.RadioButton1.PerformClick()
            card.Button_WTG.PerformClick()
            ' The transcript started empty, so it holds only these two spoken lines.
            Assert.Equal({"Dave: WTG ´", "Alice: WTG ´"}, ChatRoom.Transcript())
            ' Exiting only hides the group; the View menu item shows it again.
            card.Button_ExitWindowSelect.PerformClick()
            Assert.False(card.GB_WindowSelect.Visible)
            card.MI_ViewWindowSelect.PerformClick()
            Assert.True(card.GB_WindowSelect.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub RegisterSendsToTheHostAndTakesTheCredits()
        Using card = Registered()
            ' Register reads the host from the transcript and then sends its request to that host
            ' by ESP, which becomes the last line.
            Assert.Equal("Dealer", card.TB_HostName.Text)
            Assert.Equal("ESP to Dealer: Register me!", ChatRoom.Transcript().Last())
            Assert.Equal("500", card.TB_Points.Text.Trim())
            ' Once registered, Register is hidden and StartSpin turns blue as the next step.
            Assert.False(card.Button_Register.Visible)
            Assert.Equal(Drawing.Color.Blue, card.Button_StartSpin.BackColor)
        End Using
        ' A last line with no line feed after it is read to its end.
        Using card = ChatRoom.Open(Room & Credits)
            card.Button_Register.PerformClick()
            ' There is no Trim here, so the unterminated last line must give exactly 500.
            Assert.Equal("500", card.TB_Points.Text)
        End Using
        ' A later dealer line replaces the host, so Eve wins over Dealer.
        Using card = ChatRoom.Open(Room & "Eve: Your dealer is Eve")
            card.Button_Register.PerformClick()
            Assert.Equal("Eve", card.TB_HostName.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StartSpinShowsTheReelsPayoutsAndCredits()
        Using card = Registered()
            ChatRoom.Host(Payouts12, First)
            card.Button_StartSpin.PerformClick()
            ' Code 17 puts PictureBox17's image on Reel1 and code 00 puts PictureBox00's on Reel3;
            ' the labels show the matching card names.
            Assert.Same(card.PictureBox17.Image, card.Reel1.Image)
            Assert.Same(card.PictureBox00.Image, card.Reel3.Image)
            Assert.Equal({"4 of Clubs", "5 of Spades", "Joker", "Ace of Hearts", "King of Hearts"},
                         {card.Label1.Text, card.Label2.Text, card.Label3.Text, card.Label4.Text, card.Label5.Text})
            Assert.Equal("1490", card.TB_Points.Text)
            Assert.Equal("1000", card.PayOut1.Text)
            Assert.Equal("2", card.PayOut11.Text)
            Assert.Equal(Drawing.Color.Blue, card.Button_SendHolds.BackColor)
            Assert.True(card.Button_SendHolds.Enabled)
            ' The appended line has no line feed. The newest FIRST line is the one used, so the
            ' credits move from 1490 to 1510.
            File.AppendAllText(ChatRoom.Chat, First.Replace("$1490", "$1510"))
            card.Button_StartSpin.PerformClick()
            Assert.Equal("1510", card.TB_Points.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HoldsToggleOnlyAfterAFirstSpin()
        Using card = Registered()
            ' Before any first spin, a click on a reel toggles no hold.
            ChatRoom.ClickOn(card.Reel1)
            Assert.Equal("", card.Label_Reel1.Text)
            ChatRoom.Host(Payouts12, First)
            card.Button_StartSpin.PerformClick()
            ' After a first spin, the reel picture, the card-name label and the hold label all
            ' toggle that reel's hold. Label_Reel5 is clicked twice, so it ends unheld.
            ChatRoom.ClickOn(card.Reel1)
            ChatRoom.ClickOn(card.Label3)
            ChatRoom.ClickOn(card.Label_Reel5)
            ChatRoom.ClickOn(card.Label_Reel5)
            Assert.Equal({"HOLD", "", "HOLD", "", ""},
                         {card.Label_Reel1.Text, card.Label_Reel2.Text, card.Label_Reel3.Text, card.Label_Reel4.Text, card.Label_Reel5.Text})
            Assert.Equal(Drawing.Color.Black, card.Label_Reel1.BackColor)
            ChatRoom.Host(Final)
            ' A final spin clears the holds, and clicks stay inert until the next start spin.
            card.Button_FinalSpin.PerformClick()
            Assert.Equal("", card.Label_Reel1.Text)
            ChatRoom.ClickOn(card.Reel2)
            Assert.Equal("", card.Label_Reel2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SendHoldsTellsTheHostWhichReelsAreHeld()
        Using card = Registered()
            ChatRoom.Host(Payouts12, First)
            card.Button_StartSpin.PerformClick()
            ChatRoom.ClickOn(card.Label_Reel2)
            ChatRoom.ClickOn(card.Reel4)
            card.Button_SendHolds.PerformClick()
            ' There is one flag per reel in reel order, 1 where the reel is held, so reels 2 and 4
            ' give 0,1,0,1,0.
            Assert.Equal("ESP to Dealer: I hold 0,1,0,1,0", ChatRoom.Transcript().Last())
            Assert.Equal("Holds Sent", card.Button_SendHolds.Text)
            Assert.Equal(Drawing.Color.Blue, card.Button_FinalSpin.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub FinalSpinShowsTheFinalReelsAndOffersTheStartAgain()
        Using card = Registered()
            ' FINAL comes after FIRST, so FinalSpin runs without offering the start spin.
            ChatRoom.Host(Payouts12, First, Final)
            card.Button_FinalSpin.PerformClick()
            Assert.Equal({"Ace of Spades", "Ace of Clubs", "Ace of Dimonds", "Ace of Hearts", "King of Spades"},
                         {card.Label1.Text, card.Label2.Text, card.Label3.Text, card.Label4.Text, card.Label5.Text})
            Assert.Equal("1600", card.TB_Points.Text)
            ' StartSpin is marked as the next step again, and SendHolds gets back its original
            ' text.
            Assert.Equal(Drawing.Color.Blue, card.Button_StartSpin.BackColor)
            Assert.Equal("Send Holds", card.Button_SendHolds.Text)
            ' A newer FINAL line is used on the next click, taking the credits from 1600 to 1610.
            File.AppendAllText(ChatRoom.Chat, Final.Replace("$1600", "$1610"))
            card.Button_FinalSpin.PerformClick()
            Assert.Equal("1610", card.TB_Points.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChatButtonsSpeakAndThankTheHost()
        Using card = ChatRoom.Open(Room)
            ' Without Register the host name is empty, so the thanks is refused with a message
            ' box.
            Assert.Equal({"Error, No Host Name"}, ChatRoom.Answering(DialogResult.OK, Sub() card.Button_TYforHosting.PerformClick()))
        End Using
        Using card = Registered()
            card.Button_WTG.PerformClick()
            card.Button_GoodLuck.PerformClick()
            card.Button_TYforHosting.PerformClick()
            ' Skip(4) passes the three room lines and the registration ESP. WTG and Good Luck are
            ' spoken as Bob, while the thanks goes to the host by ESP.
            Assert.Equal({"Bob: WTG ´", "Bob: Good Luck Everyone ´", "ESP to Dealer: Thank you for hosting ·"}, ChatRoom.Transcript().Skip(4))
        End Using
        ' With VZ_BUTTONS set to "3,10", Bob speaks the thanks to the room with the host name
        ' appended, instead of sending it by ESP.
        Using card = Registered("3,10")
            card.Button_TYforHosting.PerformClick()
            Assert.Equal("Bob: Thank you for hosting Dealer·", ChatRoom.Transcript().Last())
        End Using
    End Sub

    <Fact>
    Public Sub ViewMenuSwitchesSizeAndAlwaysOnTop()
        Using card = ChatRoom.Open("")
            ' Showing the payouts switches the card to GB_LargeSize's size and relabels the item;
            ' a second click returns it to the small size.
            card.MI_ViewPayouts.PerformClick()
            Assert.Equal(card.GB_LargeSize.Size, card.Size)
            Assert.Equal("Hide Payouts", card.MI_ViewPayouts.Text)
            card.MI_ViewPayouts.PerformClick()
            Assert.Equal(card.GB_SmallSize.Size, card.Size)
            card.MI_AlwaysOnTop.PerformClick()
            Assert.True(card.TopMost)
            Assert.True(card.MI_AlwaysOnTop.Checked)
            card.MI_AlwaysOnTop.PerformClick()
            Assert.False(card.TopMost)
        End Using
    End Sub

    <Fact>
    Public Sub FileMenuResetsOnYesAndExitCloses()
        Using card = Registered()
            ChatRoom.Host(Payouts12, First)
            card.Button_StartSpin.PerformClick()
            ChatRoom.ClickOn(card.Reel1)
            ' Answering No leaves the card untouched.
            Assert.Equal({"Are you sure ?"}, ChatRoom.Answering(DialogResult.No, Sub() card.MI_ReSet.PerformClick()))
            Assert.Equal("Dealer", card.TB_HostName.Text)
            ' Answering Yes clears the host, credits, card names, holds and payouts, blanks the
            ' reels with PB_Blank's image and returns the card to the registration step.
            ChatRoom.Answering(DialogResult.Yes, Sub() card.MI_ReSet.PerformClick())
            Assert.Equal({"", "0", "", "", "0"}, {card.TB_HostName.Text, card.TB_Points.Text, card.Label1.Text, card.Label_Reel1.Text, card.PayOut1.Text})
            Assert.Same(card.PB_Blank.Image, card.Reel1.Image)
            Assert.True(card.Button_Register.Visible)
            Assert.False(card.Button_StartSpin.Enabled)
            Assert.Equal(Control.DefaultBackColor, card.Button_SendHolds.BackColor)
            ' After a reset there is no first spin, so clicks set no hold.
            ChatRoom.ClickOn(card.Reel2)
            Assert.Equal("", card.Label_Reel2.Text)
            card.MI_Exit.PerformClick()
            Assert.True(card.IsDisposed)
        End Using
    End Sub
End Class
